''' <summary>
''' Encrypt and Decrypt, driven through the buttons and run step by step as their timers run them.
''' </summary>
Public Class EngineTests

    ''' <summary>
    ''' Key boxes xx0 to xx9 take ten digits, and the fingerprint and signature boxes take five
    ''' each, one character per box.
    ''' </summary>
    Private Shared Sub TypeKey(m As BrinoNo.main, key As String, fingerprint As String, signature As String)
        Fill({m.xx0, m.xx1, m.xx2, m.xx3, m.xx4, m.xx5, m.xx6, m.xx7, m.xx8, m.xx9}, key)
        Fill({m.zz0, m.zz1, m.zz2, m.zz3, m.zz4}, fingerprint)
        Fill({m.vv0, m.vv1, m.vv2, m.vv3, m.vv4}, signature)
    End Sub

    ''' <summary>
    ''' Each box gets a single character, so main's TextChanged checks on the signature boxes accept
    ''' a digit without a message box. Setting a box to "" leaves the box empty and, for those
    ''' boxes, exits the handler silently.
    ''' </summary>
    Private Shared Sub Fill(boxes() As TextBox, digits As String)
        For i As Integer = 0 To boxes.Length - 1
            ' Boxes past the end of digits are emptied and extra digits are dropped. For example,
            ' the nine-digit key "123456789" leaves xx9 empty, which is how a refused Decrypt case
            ' gets an incomplete key.
            boxes(i).Text = If(i < digits.Length, digits(i).ToString, "")
        Next
    End Sub

    Private Shared Function Encrypt(ui As Ui, message As String) As String
        Return Run(ui, message, ui.Window.encbot, ui.Window.eprotxt, ui.Window.entim)
    End Function

    Private Shared Function Decrypt(ui As Ui, code As String) As String
        Return Run(ui, code, ui.Window.debot, ui.Window.dprotxt, ui.Window.detim)
    End Function

    ''' <summary>
    ''' Encrypt and Decrypt both come here, differing only in the button, step box and timer they
    ''' pass. The result is whatever maintxt holds after Finish, so the output replaces the input in
    ''' the same box.
    ''' </summary>
    Private Shared Function Run(ui As Ui, text As String, button As Button, stepBox As TextBox, timer As Timer) As String
        ' Answer comes before the click. The tests then compare Seen with the message-box text
        ' they expect from the run.
        ui.Answer()
        ui.Window.maintxt.Text = text
        button.PerformClick()
        ui.Finish(stepBox, timer)
        Return ui.Window.maintxt.Text
    End Function

    <Fact>
    Public Sub EncryptThenDecryptGivesTheMessageBack()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, "1234567890", "12345", "67890")
            m.ratxt.Text = "4711"
            Dim code As String = Encrypt(ui, "Hello World!")
            Assert.Equal({" Finished Encrypt "}, ui.Seen)
            ' The code is expected to use only the letters A to L, a to j and the digits.
            Assert.Matches("^[A-La-j0-9]+$", code)
            ' Twelve message characters at four code characters each, plus the four characters of
            ' ratxt "4711", give 2*2*12+4 = 52.
            Assert.Equal(2 * 2 * 12 + 4, code.Length)
            Assert.Equal(84, m.ListBox1.Items.Count)
            Assert.Equal(84, m.ListBox3.Items.Count)
            Assert.True(m.GroupBox1.Enabled And m.GroupBox2.Enabled And m.MenuStrip1.Enabled And m.Button13.Enabled)
            Assert.False(m.encbot.Enabled)

            Assert.Equal("Hello World!", Decrypt(ui, code))
            Assert.Equal({" Finished Decrypt "}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub ARunLocksTheWindowUntilItEnds()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, "1234567890", "12345", "67890")
            m.maintxt.Text = "Secret"
            m.encbot.PerformClick()
            Assert.True(m.entim.Enabled)
            m.eprotxt.Text = "-4"
            Assert.False(m.GroupBox1.Enabled Or m.GroupBox2.Enabled Or m.MenuStrip1.Enabled Or m.Button13.Enabled Or m.Button27.Enabled Or m.encbot.Enabled)
            ui.Finish(m.eprotxt, m.entim)
            Assert.True(m.GroupBox1.Enabled And m.GroupBox2.Enabled And m.MenuStrip1.Enabled And m.Button13.Enabled And m.Button27.Enabled)
            Assert.Equal(529, m.Height)
        End Using
    End Sub

    ''' <summary>
    ''' Each row leaves one input short or out of range, such as a four-digit fingerprint, a
    ''' five-character message or a sixteen-character message. The test expects that row's text as
    ''' the only message shown.
    ''' </summary>
    <Theory>
    <InlineData("encbot", "", "12345", "67890", "Hello World!", "Enter key digital")>
    <InlineData("encbot", "1234567890", "1234", "67890", "Hello World!", "Enter Digital Fingerprint")>
    <InlineData("encbot", "1234567890", "12345", "6789", "Hello World!", "Enter Signature")>
    <InlineData("encbot", "1234567890", "12345", "67890", "Hello", "Enter Message / Symbols or Can not encrypt a message is less than 6 characters")>
    <InlineData("encbot", "1234567890", "12345", "67890", "Sixteen letters!", "can't encrypt more than 15 characters,,, this program is limited capacity")>
    <InlineData("debot", "123456789", "12345", "67890", "AaBb", "Enter key digital")>
    <InlineData("debot", "1234567890", "12345", "67890", "", "Enter Message / Symbols")>
    Public Sub ARefusedRunDoesNotStart(button As String, key As String, fingerprint As String, signature As String, message As String, refusal As String)
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, key, fingerprint, signature)
            m.maintxt.Text = message
            ui.Answer()
            ' Any name other than "encbot" selects debot.
            Dim pressed As Button = If(button = "encbot", m.encbot, m.debot)
            pressed.PerformClick()
            Assert.Equal({refusal}, ui.Seen)
            Assert.False(m.entim.Enabled Or m.detim.Enabled)
            ' A refused run enables neither timer and leaves maintxt as typed.
            Assert.Equal(message, m.maintxt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongKeyDoesNotGiveTheMessageBack()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, "1234567890", "12345", "67890")
            Dim code As String = Encrypt(ui, "Hello World!")
            ' The key becomes "1294567890" for the Decrypt call.
            m.xx2.Text = "9"
            Assert.NotEqual("Hello World!", Decrypt(ui, code))
        End Using
    End Sub

    <Fact>
    Public Sub TheRandomPartChangesTheCodeAndDecryptionRemovesIt()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, "9081726354", "97531", "24680")
            m.ratxt.Text = "111"
            Dim first As String = Encrypt(ui, "Meet me at 10")
            ' The key is typed again after each Button13 click, so every run starts from the same
            ' key boxes.
            m.Button13.PerformClick()
            TypeKey(m, "9081726354", "97531", "24680")
            m.ratxt.Text = "999999"
            Dim second As String = Encrypt(ui, "Meet me at 10")
            Assert.NotEqual(first, second)
            ' Two different ratxt values give two different codes, and both codes are expected to
            ' decrypt to the same message.
            Assert.Equal("Meet me at 10", Decrypt(ui, first))
            m.Button13.PerformClick()
            TypeKey(m, "9081726354", "97531", "24680")
            Assert.Equal("Meet me at 10", Decrypt(ui, second))
        End Using
    End Sub

    <Fact>
    Public Sub ACodeWithSpacesAndALineBreakStillDecrypts()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, "1234567890", "12345", "67890")
            Dim code As String = Encrypt(ui, "a@b.c_d?")
            ' A space inserted after the sixth code character and a trailing line feed are both
            ' expected to be ignored by Decrypt.
            Assert.Equal("a@b.c_d?", Decrypt(ui, code.Insert(6, " ") & vbLf))
        End Using
    End Sub

    <Fact>
    Public Sub ACharacterOutsideTheMatricesIsDroppedOnTheWayBack()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            TypeKey(m, "5555555555", "00000", "99999")
            Dim code As String = Encrypt(ui, "one<two>")
            ' "<" and ">" survive Encrypt, but Decrypt is expected to drop them, leaving "onetwo".
            Assert.Equal("onetwo", Decrypt(ui, code))
        End Using
    End Sub
End Class
