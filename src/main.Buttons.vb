' Event handlers for the main form: they check the entry fields before handing off to encboot or
' decboot, load and save the message box as plain text, format, copy and print its contents, and
' clear or mask the three groups of digit boxes. The entim and detim ticks raise the eprotxt and
' dprotxt counters, and each counter change runs one enc() or dec() step and bumps pro. Each
' change to pro pushes its value into both progress bars. Printing keeps the text still to be
' printed in StringToPrint from one page to the next.
Imports System.IO

Partial Public Class main
  Inherits Form

  Public Sub showpro()
    ' showpro and hidepro keep the width at 788 and switch the height between 632 and 529, a
    ' difference of 103 pixels.
    Me.Size = New Size(788, 632)
    Me.StartPosition = FormStartPosition.CenterScreen
  End Sub

  Public Sub hidepro()
    Me.Size = New Size(788, 529)
    Me.StartPosition = FormStartPosition.CenterScreen
  End Sub

  Private Sub encbot_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles encbot.MouseMove
    ' random() runs on every mouse-move event over the button, so it runs many times while the
    ' pointer moves across it, not once per hover.
    random()
    he.Text = "Click to start the encryption process"
  End Sub

  Private Sub encbot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles encbot.Click
    '----------------------------------------------------------------------
    Dim chk As Boolean

    ' Or is not short-circuiting, so every box is compared, and chk is True if any one of the ten
    ' key boxes is empty.
    chk = xx0.Text = "" Or xx1.Text = "" Or xx2.Text = "" Or xx3.Text = "" Or xx4.Text = "" Or xx5.Text = "" Or xx6.Text = "" Or xx7.Text = "" Or xx8.Text = "" Or xx9.Text = ""
    If chk = True Then
      MsgBox("Enter key digital")
      Exit Sub
    End If
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    chk = zz0.Text = "" Or zz1.Text = "" Or zz2.Text = "" Or zz3.Text = "" Or zz4.Text = ""
    If chk = True Then
      MsgBox("Enter Digital Fingerprint")
      Exit Sub
    End If
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    chk = vv0.Text = "" Or vv1.Text = "" Or vv2.Text = "" Or vv3.Text = "" Or vv4.Text = ""
    If chk = True Then
      MsgBox("Enter Signature")
      Exit Sub
    End If
    '----------------------------------------------------------------------
    chk = maintxt.Text = "" Or Len(maintxt.Text) < 6
    If chk = True Then
      MsgBox("Enter Message / Symbols or Can not encrypt a message is less than 6 characters")
      Exit Sub
    End If
    chk = Len(maintxt.Text) > 15
    If chk = True Then
      MsgBox("can't encrypt more than 15 characters,,, this program is limited capacity")
      Exit Sub
    End If
    encboot()
  End Sub

  Private Sub entim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles entim.Tick

    ' Val yields 0 for text that is not a number, so a non-numeric counter restarts at 1. Writing
    ' Text raises eprotxt_TextChanged, which is how each tick triggers one enc() step.
    eprotxt.Text = Val(eprotxt.Text) + 1
  End Sub

  Private Sub detim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles detim.Tick

    ' Mirrors entim_Tick for decryption: the new text raises dprotxt_TextChanged, which runs
    ' dec().
    dprotxt.Text = Val(dprotxt.Text) + 1
  End Sub

  Private Sub eprotxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eprotxt.TextChanged
    ' Runs on any change to the counter, not only on ticks, so resetting eprotxt elsewhere also
    ' runs enc() once and advances pro.
    enc()
    pro.Text = Val(pro.Text) + 1
  End Sub

  Private Sub dprotxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dprotxt.TextChanged

    dec()
    pro.Text = Val(pro.Text) + 1
  End Sub

  Private Sub debot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles debot.Click
    '----------------------------------------------------------------------
    Dim chk As Boolean
    ' Decryption checks the same three groups of boxes as encryption, but the message only has to
    ' be non-empty, with no 6 to 15 length limit.
    chk = xx0.Text = "" Or xx1.Text = "" Or xx2.Text = "" Or xx3.Text = "" Or xx4.Text = "" Or xx5.Text = "" Or xx6.Text = "" Or xx7.Text = "" Or xx8.Text = "" Or xx9.Text = ""
    If chk = True Then
      MsgBox("Enter key digital")
      Exit Sub
    End If
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    chk = zz0.Text = "" Or zz1.Text = "" Or zz2.Text = "" Or zz3.Text = "" Or zz4.Text = ""
    If chk = True Then
      MsgBox("Enter Digital Fingerprint")
      Exit Sub
    End If
    '----------------------------------------------------------------------
    '----------------------------------------------------------------------
    chk = vv0.Text = "" Or vv1.Text = "" Or vv2.Text = "" Or vv3.Text = "" Or vv4.Text = ""
    If chk = True Then
      MsgBox("Enter Signature")
      Exit Sub
    End If
    '----------------------------------------------------------------------
    chk = maintxt.Text = ""
    If chk = True Then
      MsgBox("Enter Message / Symbols")
      Exit Sub
    End If
    '--------
    maintxt.Text = brinono(maintxt.Text, " ", "")
    ' patxt keeps the code, which dec() puts back on an error.
    patxt.Text = maintxt.Text
    '-------
    decboot()
  End Sub

  Private Sub pro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pro.TextChanged
    ' Assigning a Value outside a ProgressBar's Minimum/Maximum throws, and Resume Next swallows
    ' it, so an out-of-range count leaves that bar unchanged. The second bar is still set even if
    ' the first assignment failed.
    On Error Resume Next
    ProgressBar1.Value = Val(pro.Text)
    ProgressBar2.Value = Val(pro.Text)
  End Sub

  Public Sub open()
    Try
      ' If the dialog is cancelled, nothing is read and the message box keeps its text.
      If openFileDialog1.ShowDialog() = DialogResult.OK Then
        Dim fs As FileStream = New FileStream(openFileDialog1.FileName, FileMode.Open, FileAccess.Read)
        Dim reader As StreamReader = New StreamReader(fs)
        reader.BaseStream.Seek(0, SeekOrigin.Begin)
        ' The box is cleared before reading. If reading fails partway, it holds only the lines
        ' read so far, and the error is shown in a message box.
        maintxt.Text = ""
        ' ReadLine drops line endings and the lines are rejoined with LF alone. A CRLF file
        ' therefore loads with LF endings, and no LF follows the last line.
        Dim str As String = reader.ReadLine()
        Do Until str Is Nothing
          maintxt.Text &= str
          str = reader.ReadLine()
          If str IsNot Nothing Then maintxt.Text &= vbLf
        Loop
        reader.Close()
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Public Sub save()
    Try
      If saveFileDialog1.ShowDialog() = DialogResult.OK Then
        ' FileMode.Create truncates an existing file. Only maintxt.Text is written, so colours,
        ' fonts and alignment set by the formatting buttons are not saved.
        Dim fs As FileStream = New FileStream(saveFileDialog1.FileName, FileMode.Create, FileAccess.Write)
        Dim writer As StreamWriter = New StreamWriter(fs)
        writer.Flush()
        writer.BaseStream.Seek(0, SeekOrigin.Begin)
        writer.Write(maintxt.Text)
        writer.Flush()
        writer.Close()
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Public Sub col()
    Dim colo As New ColorDialog()
    ' The dialog opens on the current selection colour. The colour is applied only when the user
    ' confirms and picks a different one.
    colo.Color = maintxt.SelectionColor
    If colo.ShowDialog() = DialogResult.OK And Not (colo.Color.Equals(maintxt.SelectionColor)) Then
      maintxt.SelectionColor = colo.Color
    End If
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    open()
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    save()
  End Sub

  Private Sub GroupBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
    he.Text = "Place the mouse on the icon to help"
  End Sub

  Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
    he.Text = "Place the mouse on the icon to help"
  End Sub

  Private Sub main_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
    he.Text = "Place the mouse on the icon to help"
  End Sub

  Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    maintxt.Paste()
  End Sub

  Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
    maintxt.Cut()
  End Sub

  Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
    maintxt.Copy()
  End Sub

  Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
    ' Everything stays selected afterwards, so a following format or cut acts on the whole
    ' message.
    maintxt.SelectAll()
    maintxt.Copy()
  End Sub

  Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
    maintxt.SelectionAlignment = HorizontalAlignment.Left
  End Sub

  Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
    maintxt.SelectionAlignment = HorizontalAlignment.Center
  End Sub

  Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
    maintxt.SelectionAlignment = HorizontalAlignment.Right
  End Sub

  Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
    If FontDialog1.ShowDialog() = DialogResult.OK Then
      maintxt.SelectionFont = FontDialog1.Font
    End If
  End Sub

  Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    ' The new font is built from the control's base Font, not the selection's, so each style
    ' button replaces the selection's font and style. Bold followed by italic leaves italic only,
    ' and a face chosen with Button19 falls back to the base font.
    Dim myFont As New Font(maintxt.Font, FontStyle.Bold)
    maintxt.SelectionFont = myFont
  End Sub

  Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
    Dim myFont As New Font(maintxt.Font, FontStyle.Italic)
    maintxt.SelectionFont = myFont
  End Sub

  Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
    Dim myFont As New Font(maintxt.Font, FontStyle.Underline)
    maintxt.SelectionFont = myFont
  End Sub

  Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
    col()
  End Sub

  ''' <summary>
  ''' Runs once per printed page. StringToPrint must hold the remaining text before printing starts
  ''' (Button5 sets it). Each page draws as many characters as fit and removes them from
  ''' StringToPrint. For example, with 1200 characters left and 500 fitting on a page, page one
  ''' draws characters 0-499, StringToPrint keeps the last 700, and another page is requested.
  ''' </summary>
  Private Sub prnDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles prnDoc.PrintPage

    'get default text format and wordwrap object which prints single line of text
    Dim strFmt As New StringFormat
    Dim Font As Font = maintxt.Font
    'Calculate the area to be printed.
    Dim printArea As RectangleF
    printArea = New RectangleF(e.MarginBounds.Left, _
                     e.MarginBounds.Top, _
                     e.MarginBounds.Width, _
                     e.MarginBounds.Height)
    'get margin area for single-line
    Dim printAreaSingleLine As SizeF
    ' The measuring box is one line shorter than the drawing area, so the counted characters fit
    ' with room to spare and the last counted line is not clipped at the bottom margin.
    printAreaSingleLine = New SizeF _
(e.MarginBounds.Width, e.MarginBounds.Height - _
                Font.GetHeight(e.Graphics))
    'Set the required format for single line 
    strFmt.Trimming = StringTrimming.Word
    Dim charsFittedPerPage, linesFilled As Int32
    e.Graphics.MeasureString(StringToPrint, Font, _
printAreaSingleLine, strFmt, _
charsFittedPerPage, linesFilled)
    'print the line with this format
    Dim strPaint As String = _
StringToPrint.Substring(0, charsFittedPerPage)
    e.Graphics.DrawString(strPaint, Font, _
                          Brushes.Black, printArea, strFmt)
    'StringToPrint now is the remaining text to be printed
    If charsFittedPerPage < StringToPrint.Length Then
      StringToPrint = StringToPrint.Substring _
(charsFittedPerPage)
      ' Setting HasMorePages makes the PrintDocument raise PrintPage again for the remaining text.
      e.HasMorePages = True
    Else
      e.HasMorePages = False
    End If
  End Sub

  Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    ' StringToPrint is refilled on each print so an earlier print job's leftovers never carry
    ' over. Printing uses the plain text in the base font in black, without the rich-text
    ' formatting.
    StringToPrint = maintxt.Text
    prnDoc.Print()
  End Sub


  Private Sub ComboBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox2.MouseMove
    he.Text = "Select the type of encryption for the character."
  End Sub

  Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
    ' Any choice other than "Binary Code" opens Form3 modally and then puts the selection back, so
    ' "Binary Code" is the only choice that stays. Setting the text back raises this handler
    ' again, and that call takes the empty branch and does nothing.
    If ComboBox2.Text = "Binary Code" Then
    Else
      Form3.ShowDialog()
      ComboBox2.Text = "Binary Code"
    End If
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Form3.ShowDialog()
  End Sub

  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    Form3.ShowDialog()
  End Sub

  Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    Form3.ShowDialog()
  End Sub

  '---------------------------------------
  Private Sub clex()
    ' Answering No leaves every key box untouched. Clearing a box raises its TextChanged handler,
    ' which sees "" and exits, so clearing shows no message and moves no focus.
    If MsgBox("Do you want to clear all the key digital? ", vbExclamation + vbYesNo, "BrinoNo") = vbNo Then Exit Sub
    xx0.Text = ""
    xx1.Text = ""
    xx2.Text = ""
    xx3.Text = ""
    xx4.Text = ""
    xx5.Text = ""
    xx6.Text = ""
    xx7.Text = ""
    xx8.Text = ""
    xx9.Text = ""
  End Sub

  Private Sub clez()
    ' Same confirm-then-clear pattern as clex, for the five fingerprint boxes.
    If MsgBox("Do you want to clear all the Digital Fingerprint? ", vbExclamation + vbYesNo, "BrinoNo") = vbNo Then Exit Sub
    zz0.Text = ""
    zz1.Text = ""
    zz2.Text = ""
    zz3.Text = ""
    zz4.Text = ""
  End Sub

  Private Sub clev()
    ' Same confirm-then-clear pattern as clex, for the five signature boxes.
    If MsgBox("Do you want to clear all the Signature? ", vbExclamation + vbYesNo, "BrinoNo") = vbNo Then Exit Sub
    vv0.Text = ""
    vv1.Text = ""
    vv2.Text = ""
    vv3.Text = ""
    vv4.Text = ""
  End Sub

  Private Sub clexpss()
    ' Only xx0's state is read, and all ten boxes are set to its opposite, so boxes that had
    ' drifted out of step end up matching again.
    If xx0.UseSystemPasswordChar = True Then
      xx0.UseSystemPasswordChar = False
      xx1.UseSystemPasswordChar = False
      xx2.UseSystemPasswordChar = False
      xx3.UseSystemPasswordChar = False
      xx4.UseSystemPasswordChar = False
      xx5.UseSystemPasswordChar = False
      xx6.UseSystemPasswordChar = False
      xx7.UseSystemPasswordChar = False
      xx8.UseSystemPasswordChar = False
      xx9.UseSystemPasswordChar = False
    Else
      xx0.UseSystemPasswordChar = True
      xx1.UseSystemPasswordChar = True
      xx2.UseSystemPasswordChar = True
      xx3.UseSystemPasswordChar = True
      xx4.UseSystemPasswordChar = True
      xx5.UseSystemPasswordChar = True
      xx6.UseSystemPasswordChar = True
      xx7.UseSystemPasswordChar = True
      xx8.UseSystemPasswordChar = True
      xx9.UseSystemPasswordChar = True
    End If
  End Sub

  Private Sub clezpss()
    ' Toggles masking on the five fingerprint boxes, with zz0 deciding the new state for all of
    ' them.
    If zz0.UseSystemPasswordChar = True Then
      zz0.UseSystemPasswordChar = False
      zz1.UseSystemPasswordChar = False
      zz2.UseSystemPasswordChar = False
      zz3.UseSystemPasswordChar = False
      zz4.UseSystemPasswordChar = False
    Else
      zz0.UseSystemPasswordChar = True
      zz1.UseSystemPasswordChar = True
      zz2.UseSystemPasswordChar = True
      zz3.UseSystemPasswordChar = True
      zz4.UseSystemPasswordChar = True
    End If
  End Sub

  Private Sub clevpss()
    ' Toggles masking on the five signature boxes, with vv0 deciding the new state for all of
    ' them.
    If vv0.UseSystemPasswordChar = True Then
      vv0.UseSystemPasswordChar = False
      vv1.UseSystemPasswordChar = False
      vv2.UseSystemPasswordChar = False
      vv3.UseSystemPasswordChar = False
      vv4.UseSystemPasswordChar = False
    Else
      vv0.UseSystemPasswordChar = True
      vv1.UseSystemPasswordChar = True
      vv2.UseSystemPasswordChar = True
      vv3.UseSystemPasswordChar = True
      vv4.UseSystemPasswordChar = True
    End If
  End Sub

  Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
    clex()
  End Sub

  Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
    clez()
  End Sub

  Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
    clev()
  End Sub

  Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
    ' After this confirmation, clex, clez and clev each ask again, and answering No to one keeps
    ' that group while the rest of the reset still runs.
    If MsgBox("Do you want to start a new project? ", vbExclamation + vbYesNo, "BrinoNo") = vbNo Then Exit Sub
    clex()
    clez()
    clev()
    maintxt.Text = ""
    encbot.Enabled = True
    debot.Enabled = True
    ratxt.Text = ""
    ' If a counter was not already "-5", setting it raises its TextChanged handler, so enc() or
    ' dec() runs once and pro advances during the reset itself.
    eprotxt.Text = "-5"
    dprotxt.Text = "-5"
  End Sub

  Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
    Form3.ShowDialog()
  End Sub

  Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
    Form3.ShowDialog()
  End Sub

  Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
    clexpss()
  End Sub

  Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
    clezpss()
  End Sub

  Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
    clevpss()
  End Sub


  Private Sub x0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xx0.TextChanged

    ' A single digit moves focus to the next key box. Text is compared as a whole, so pasting "12"
    ' counts as invalid. Empty text exits at once, which keeps the clearing in Case Else from
    ' looping.
    Select Case xx0.Text
      Case "0"
        xx1.Focus()
      Case "1"
        xx1.Focus()
      Case "2"
        xx1.Focus()
      Case "3"
        xx1.Focus()
      Case "4"
        xx1.Focus()
      Case "5"
        xx1.Focus()
      Case "6"
        xx1.Focus()
      Case "7"
        xx1.Focus()
      Case "8"
        xx1.Focus()
      Case "9"
        xx1.Focus()
      Case ""
        Exit Sub
      Case Else
        MsgBox("input number 0 - 9")
        xx0.Focus()
        ' Clearing the box re-enters this handler with "", which exits, so the message is shown
        ' only once.
        xx0.Text = ""
    End Select
  End Sub

  Private Sub x1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xx1.TextChanged
    ' Same rule as xx0: a single digit advances focus to xx2, and anything else is rejected and
    ' cleared.
    Select Case xx1.Text
      Case "0"
        xx2.Focus()
      Case "1"
        xx2.Focus()
      Case "2"
        xx2.Focus()
      Case "3"
        xx2.Focus()
      Case "4"
        xx2.Focus()
      Case "5"
        xx2.Focus()
      Case "6"
        xx2.Focus()
      Case "7"
        xx2.Focus()
      Case "8"
        xx2.Focus()
      Case "9"
        xx2.Focus()
      Case ""
        Exit Sub
      Case Else
        MsgBox("input number 0 - 9")
        xx1.Focus()
        xx1.Text = ""
    End Select
  End Sub

  Private Sub x2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xx2.TextChanged
    ' Same rule as xx0: a single digit advances focus to xx3, and anything else is rejected and
    ' cleared.
    Select Case xx2.Text
      Case "0"
        xx3.Focus()
      Case "1"
        xx3.Focus()
      Case "2"
        xx3.Focus()
      Case "3"
        xx3.Focus()
      Case "4"
        xx3.Focus()
      Case "5"
        xx3.Focus()
      Case "6"
        xx3.Focus()
      Case "7"
        xx3.Focus()
      Case "8"
        xx3.Focus()
      Case "9"
        xx3.Focus()
      Case ""
        Exit Sub
      Case Else
        MsgBox("input number 0 - 9")
        xx2.Focus()
        xx2.Text = ""
    End Select
  End Sub

  Private Sub x3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xx3.TextChanged
    ' Same rule as xx0: a single digit advances focus to xx4, and anything else is rejected and
    ' cleared.
    Select Case xx3.Text
      Case "0"
        xx4.Focus()
      Case "1"
        xx4.Focus()
      Case "2"
        xx4.Focus()
      Case "3"
        xx4.Focus()
      Case "4"
        xx4.Focus()
      Case "5"
        xx4.Focus()
      Case "6"
        xx4.Focus()
      Case "7"
        xx4.Focus()
      Case "8"
        xx4.Focus()
      Case "9"
        xx4.Focus()
      Case ""
        Exit Sub
      Case Else
        MsgBox("input number 0 - 9")
        xx3.Focus()
        xx3.Text = ""
    End Select
  End Sub


End Class
