Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The characters that a message may hold, in the order of matrix 1.
    ''' </summary>
    Private Const Letters As String = " ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789!""#$%&'()*+,-./:;=?@_"

    ''' <summary>
    ''' For each of the 84 steps of a swap, which of the ten key sums picks the item: the same order
    ''' in which dec() uses its idx1..idx10.
    ''' </summary>
    Private Const KeyOrder As String = "012345678901234567890123456" & "012345678901234567890123456" & "789" & "012345678901234567890123456"

    Sub enc()
        Dim keys() As Integer = {Val(xx2.Text) + Val(xx3.Text) + Val(xx4.Text), Val(xx5.Text) + Val(zz0.Text) + Val(zz1.Text),
            Val(zz2.Text) + Val(zz3.Text), Val(zz4.Text) + Val(vv0.Text), Val(vv1.Text) + Val(vv2.Text), Val(vv3.Text) + Val(vv4.Text),
            Val(vv4.Text) + Val(vv2.Text), Val(xx2.Text) + Val(xx5.Text), Val(zz2.Text) + Val(vv3.Text), Val(vv2.Text) + Val(zz3.Text)}
        Dim stepNumber As Integer = Val(eprotxt.Text)
        Dim k As Integer

        Select Case stepNumber
            Case -4
                showpro()
                encbot.Enabled = False
                tip.Text = "Loadin Binary Code"
                disaa()
            Case -3
                tip.Text = "Loadin Matrix 1 and 2"
                loadlist1()
                loadlist2()
            Case -1
                entim.Interval = 50
                tip.Text = "Now... Encrypt 1 and 2 .. Wait"
            Case 0 To 83
                k = keys(Val(KeyOrder(stepNumber)))
                maintxt.Text = brinono(maintxt.Text, Chr(BinaryToLong(ListBox1.Items(stepNumber).ToString)), ListBox2.Items(k).ToString)
                ListBox2.Items.RemoveAt(k)
            Case 84
                entim.Interval = 1000
                ProgressBar1.Minimum = 84
                ProgressBar1.Maximum = 174
                ProgressBar1.Value = 84
            Case 85
                tip.Text = "Load Matrix 3 and 4"
                loadlist3()
                loadlist4()
            Case 86
                tip.Text = "Now...Encrypt 3 and 4..Wait"
            Case 87
                entim.Interval = 50
            Case 90 To 173
                k = keys(Val(KeyOrder(stepNumber - 90)))
                maintxt.Text = brinono(maintxt.Text, ListBox3.Items(stepNumber - 90).ToString, ListBox4.Items(k).ToString)
                ListBox4.Items.RemoveAt(k)
            Case 174
                Dim code As String = maintxt.Text
                For Each digit As Char In ratxt.Text
                    If digit Like "[0-9]" Then code = code.Insert(Int(Rnd() * (code.Length + 1)), digit)
                Next
                maintxt.Text = code
                enaa()
                entim.Enabled = False
                MsgBox(" Finished Encrypt ")
                tip.Text = ""
                pro.Text = "0"
                hidepro()
        End Select
    End Sub

    Sub encboot()
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 84
        eprotxt.Text = "-5"
        pro.Text = "0"
        entim.Enabled = True
    End Sub

    Sub decboot()
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 84
        dprotxt.Text = "-5"
        pro.Text = "0"
        detim.Enabled = True
    End Sub

    Function brinono(ByVal text As String, ByVal find As String, ByVal replacement As String) As String
        Return Replace(text, find, replacement)
    End Function

    Function BinaryToLong(ByVal bits As String) As Long
        Return Convert.ToInt64(bits, 2)
    End Function

    ''' <summary>
    ''' Matrix 1: the 8-digit binary code of each character a message may hold.
    ''' </summary>
    Sub loadlist1()
        ListBox1.Items.Clear()
        For Each letter As Char In Letters
            ListBox1.Items.Add(Convert.ToString(AscW(letter), 2).PadLeft(8, "0"c))
        Next
    End Sub

    ''' <summary>
    ''' Matrix 2: 120 pairs of characters 192-203 and 204-213.
    ''' </summary>
    Sub loadlist2()
        loadpairs(ListBox2, 192, 204)
    End Sub

    ''' <summary>
    ''' Matrix 3: the 84 single characters 192 to 275.
    ''' </summary>
    Sub loadlist3()
        ListBox3.Items.Clear()
        For c As Integer = 192 To 275
            ListBox3.Items.Add(ChrW(c).ToString)
        Next
    End Sub

    ''' <summary>
    ''' Matrix 4: 120 pairs "Aa" to "Lj", the letters that the code is written in.
    ''' </summary>
    Sub loadlist4()
        loadpairs(ListBox4, 65, 97)
    End Sub

    ''' <summary>
    ''' Fills a matrix list with the 120 pairs of one of 12 characters from first on and one of 10
    ''' characters from second on.
    ''' </summary>
    Private Sub loadpairs(list As ListBox, first As Integer, second As Integer)
        list.Items.Clear()
        For p As Integer = 0 To 11
            For q As Integer = 0 To 9
                list.Items.Add(ChrW(first + p) & ChrW(second + q))
            Next
        Next
    End Sub

    ''' <summary>
    ''' A new random number in ratxt, mixed into the code at the end of an encryption.
    ''' </summary>
    Sub random()
        Randomize()
        ratxt.Text = CStr(Int(Rnd() * 1000000))
    End Sub

    ''' <summary>
    ''' Takes the digits of the random part out of the code into ratxt.
    ''' </summary>
    Sub getran()
        Dim code As String = ""
        ratxt.Text = ""
        For Each letter As Char In maintxt.Text
            If letter Like "[0-9]" Then ratxt.Text &= letter Else code &= letter
        Next
        maintxt.Text = code
    End Sub

    ''' <summary>
    ''' Leaves only the binary code: every character that is not 0 or 1 is dropped.
    ''' </summary>
    Sub filter()
        Dim code As String = ""
        For Each letter As Char In maintxt.Text
            If letter = "0" Or letter = "1" Then code &= letter
        Next
        maintxt.Text = code
    End Sub

    Sub disaa()
        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        MenuStrip1.Enabled = False
        Button13.Enabled = False
        Button27.Enabled = False
    End Sub

    Sub enaa()
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        MenuStrip1.Enabled = True
        Button13.Enabled = True
        Button27.Enabled = True
    End Sub

End Class
