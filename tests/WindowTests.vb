''' <summary>
''' The main window's jobs beside the engine, through its own controls and handlers.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub TheProgramStartsWithForm4ThenTheMainWindow()
        ' With CloseMain set, the Ui timer closes main once Seen holds an entry, so Main returns
        ' right after Form4 is answered OK; the timer also stores the closed main in Window, which
        ' is how the test reaches it afterwards.
        Using ui As New Ui()
            ui.CloseMain = True
            BrinoNo.My.MyApplication.Main(New String() {})
            ' Seen holds only Form4 because main is closed as soon as that first window has been
            ' answered.
            Assert.Equal({"Form4"}, ui.Seen)
            Dim m As BrinoNo.main = ui.Window
            Assert.NotNull(m.Icon)
            Assert.NotNull(m.Button2.Image)
            Assert.NotNull(m.Button9.Image)
        End Using
    End Sub

    <Fact>
    Public Sub AKeyBoxTakesOneDigitAndMovesOn()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            Dim boxes() As TextBox = {m.xx0, m.xx1, m.xx2, m.xx3, m.xx4, m.xx5, m.xx6, m.xx7, m.xx8, m.xx9, m.zz0}
            ' Putting a digit in each box is expected to move focus to the next one; zz0 is the
            ' eleventh entry so that the check after xx9 sees focus cross into the next group.
            For i As Integer = 0 To 9
                boxes(i).Focus()
                boxes(i).Text = CStr(i)
                Assert.True(boxes(i + 1).Focused, boxes(i).Name)
            Next
            ' Answer with nothing queued only clears Seen, so the message box raised by the
            ' non-digit is pressed with the default OK.
            ui.Answer()
            m.xx5.Text = "x"
            Assert.Equal({"input number 0 - 9"}, ui.Seen)
            Assert.Equal("", m.xx5.Text)
            Assert.True(m.xx5.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub SaveThenOpenGivesTheTextBack()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "brinono-save.txt")
        IO.File.Delete(path)
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            m.maintxt.Text = "first line" & vbLf & "second line"
            ' The test relies on the dialog returning its preset FileName when the timer presses
            ' Save on the dialog's second tick.
            m.saveFileDialog1.FileName = path
            ui.Answer("Save")
            m.Button3.PerformClick()
            Assert.Equal("first line" & vbLf & "second line", IO.File.ReadAllText(path))
            m.maintxt.Text = ""
            m.openFileDialog1.FileName = path
            ui.Answer("Open")
            m.OpenToolStripMenuItem.PerformClick()
            Assert.Equal("first line" & vbLf & "second line", m.maintxt.Text)

            ' The file is deleted before the menu save, so the later open can succeed only if
            ' SaveToolStripMenuItem wrote it again.
            IO.File.Delete(path)
            ui.Answer("Save")
            m.SaveToolStripMenuItem.PerformClick()
            m.maintxt.Text = ""
            ui.Answer("Open")
            m.Button2.PerformClick()
            Assert.Equal("first line" & vbLf & "second line", m.maintxt.Text)

            ' A file cannot be created under /proc, so this save fails; a second window then
            ' appears after the save dialog and is answered with the default OK, giving two
            ' entries.
            m.saveFileDialog1.FileName = "/proc/brinono-save.txt"
            ui.Answer("Save")
            m.Button3.PerformClick()
            Assert.Equal(2, ui.Seen.Count)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub OpenAddsNoLineBreakAfterTheLastLine()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "brinono-open.txt")
        ' The file ends with CR LF, and the assert below expects the text without it.
        IO.File.WriteAllText(path, "Fifteen letters" & vbCrLf)
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            m.openFileDialog1.FileName = path
            ui.Answer("Open")
            m.Button2.PerformClick()
            Assert.Equal("Fifteen letters", m.maintxt.Text)
            ' With Cancel pressed the handler must leave maintxt alone, so the text set afterwards
            ' survives.
            ui.Answer("Cancel")
            m.maintxt.Text = "changed"
            m.Button2.PerformClick()
            Assert.Equal("changed", m.maintxt.Text)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub PrintTakesAsManyPagesAsTheTextNeeds()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            ' PreviewPrintController renders pages in memory rather than on a printer, and
            ' GetPreviewPageInfo returns one entry per page of the latest job, replacing the pages
            ' of the job before.
            Dim preview As New Drawing.Printing.PreviewPrintController()
            m.prnDoc.PrintController = preview
            m.maintxt.Text = String.Join(vbLf, Enumerable.Repeat("a line of the message to print", 150))
            m.Button5.PerformClick()
            Dim pages As Integer = preview.GetPreviewPageInfo().Length
            Assert.True(pages > 1, pages & " pages")
            ' One short line must fit on one page through each print command, including both menu
            ' items.
            m.maintxt.Text = "short"
            m.PrintToolStripMenuItem.PerformClick()
            Assert.Single(preview.GetPreviewPageInfo())
            m.PrintToolStripMenuItem1.PerformClick()
            Assert.Single(preview.GetPreviewPageInfo())
        End Using
    End Sub

    <Fact>
    Public Sub ClipboardToolsCopyCutAndPaste()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            ' Mono's RichTextBox ends pasted text with a line feed; the tests look past it.
            Dim text As Func(Of String) = Function() m.maintxt.Text.Replace(vbLf, "")
            m.maintxt.Text = "one two"
            m.maintxt.Select(0, 3)
            m.Button7.PerformClick()
            Assert.Equal("one", Clipboard.GetText())
            ' Offset 7 is the end of "one two", so pasting there appends the copied "one".
            m.maintxt.Select(7, 0)
            m.Button9.PerformClick()
            Assert.Equal("one twoone", text())
            ' Offsets 3 to 7 cover " two" with its leading space, so cutting it leaves "oneone"
            ' and puts " two" on the clipboard.
            m.maintxt.Select(3, 4)
            m.Button8.PerformClick()
            Assert.Equal("oneone", text())
            Assert.Equal(" two", Clipboard.GetText())
            ' Pasting " two" back at offset 3 restores "one twoone".
            m.maintxt.Select(3, 0)
            m.PasteToolStripMenuItem1.PerformClick()
            Assert.Equal("one twoone", text())
            ' Button20 is expected to copy the whole text, whatever the selection, so the
            ' clipboard holds "one twoone"; the line feed is stripped there too.
            m.Button20.PerformClick()
            Assert.Equal("one twoone", Clipboard.GetText().Replace(vbLf, ""))
            ' Cutting the first four characters, "one ", leaves "twoone".
            m.maintxt.Select(0, 4)
            m.CutToolStripMenuItem1.PerformClick()
            Assert.Equal("twoone", text())
            m.SelectAllToolStripMenuItem.PerformClick()
            Assert.Equal(m.maintxt.TextLength, m.maintxt.SelectionLength)
        End Using
    End Sub

    <Fact>
    Public Sub FormatToolsAlignAndStyleTheSelection()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            m.maintxt.Text = "styled"
            m.maintxt.SelectAll()
            ' Right, center and left are checked in that order, so each press changes the value
            ' from the one before.
            m.Button14.PerformClick()
            Assert.Equal(HorizontalAlignment.Right, m.maintxt.SelectionAlignment)
            m.Button11.PerformClick()
            Assert.Equal(HorizontalAlignment.Center, m.maintxt.SelectionAlignment)
            m.Button10.PerformClick()
            Assert.Equal(HorizontalAlignment.Left, m.maintxt.SelectionAlignment)
            ' Each style button is expected to replace the style, not add to it: italic, then
            ' underline alone, then bold alone.
            m.Button17.PerformClick()
            Assert.Equal(FontStyle.Italic, m.maintxt.SelectionFont.Style)
            m.Button18.PerformClick()
            Assert.Equal(FontStyle.Underline, m.maintxt.SelectionFont.Style)
            m.Button16.PerformClick()
            Assert.Equal(FontStyle.Bold, m.maintxt.SelectionFont.Style)
            ' Cancel keeps the colour; Seen shows the one window the button opened, noted as
            ' Color.
            ui.Answer("Cancel")
            m.Button15.PerformClick()
            Assert.Equal({"Color"}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub TheFontDialogAppliesItsFontOnlyOnOK()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            m.maintxt.Text = "font"
            m.maintxt.SelectAll()
            m.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
            ' Button19 and two menu items run the same cycle; the selection font is reset to the
            ' box font first so that the Cancel check compares against a known size.
            For Each item As Action In {New Action(AddressOf m.Button19.PerformClick), AddressOf m.MoreToolStripMenuItem.PerformClick, AddressOf m.TypeFontsToolStripMenuItem.PerformClick}
                m.maintxt.SelectionFont = m.maintxt.Font
                ui.Answer("Cancel")
                item()
                Assert.Equal(m.maintxt.Font.Size, m.maintxt.SelectionFont.Size)
                ' OK must apply the preset 20-point font, and since Answer cleared Seen, the
                ' single Font entry shows that the dialog was the only window.
                ui.Answer("OK")
                item()
                Assert.Equal({"Font"}, ui.Seen)
                Assert.Equal(m.FontDialog1.Font.Size, m.maintxt.SelectionFont.Size)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClearingAGroupAsksFirst()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            m.xx3.Text = "3"
            m.zz3.Text = "3"
            m.vv3.Text = "3"
            ' No must leave the digits; the text checked is what the question box showed.
            ui.Answer("No")
            m.Button21.PerformClick()
            Assert.Equal({"Do you want to clear all the key digital? "}, ui.Seen)
            Assert.Equal("3", m.xx3.Text)
            ' One Yes per button; between them, Button21, Button24 and Button26 must empty xx3,
            ' zz3 and vv3.
            ui.Answer("Yes", "Yes", "Yes")
            m.Button21.PerformClick()
            m.Button24.PerformClick()
            m.Button26.PerformClick()
            Assert.Equal("", m.xx3.Text & m.zz3.Text & m.vv3.Text)

            m.maintxt.Text = "message"
            m.MessageTheCodeToolStripMenuItem.PerformClick()
            Assert.Equal("", m.maintxt.Text)
            m.xx3.Text = "3"
            m.zz3.Text = "3"
            m.vv3.Text = "3"
            m.maintxt.Text = "message"
            ' Three questions are answered Yes, No, Yes; a concatenation of just "3" means the No
            ' spared exactly one group while maintxt, "message" before, was emptied.
            ui.Answer("Yes", "No", "Yes")
            m.AllToolStripMenuItem.PerformClick()
            Assert.Equal(3, ui.Seen.Count)
            Assert.Equal("3", m.xx3.Text & m.zz3.Text & m.vv3.Text & m.maintxt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HideShowTurnsEachGroupsDigitsIntoDotsAndBack()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            ' The three buttons must mask the digits between them; the And of four boxes needs all
            ' of them masked, and the Or after the menu items needs all of them shown again.
            m.Button22.PerformClick()
            m.Button23.PerformClick()
            m.Button25.PerformClick()
            Assert.True(m.xx0.UseSystemPasswordChar And m.xx9.UseSystemPasswordChar And m.zz4.UseSystemPasswordChar And m.vv4.UseSystemPasswordChar)
            m.KeyDigitalToolStripMenuItem1.PerformClick()
            m.DigitalFingerprintToolStripMenuItem1.PerformClick()
            m.SignatureToolStripMenuItem1.PerformClick()
            Assert.False(m.xx0.UseSystemPasswordChar Or m.xx9.UseSystemPasswordChar Or m.zz4.UseSystemPasswordChar Or m.vv4.UseSystemPasswordChar)
        End Using
    End Sub

    <Fact>
    Public Sub NewAsksThenClearsAndEnablesEncryptAndDecrypt()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            m.xx0.Text = "1"
            m.maintxt.Text = "old message"
            m.encbot.Enabled = False
            m.debot.Enabled = False
            ' With No, both the text and the disabled encbot stay as they were.
            ui.Answer("No")
            m.Button13.PerformClick()
            Assert.Equal("old message", m.maintxt.Text)
            Assert.False(m.encbot.Enabled)
            ' Four windows appear; with all of them answered Yes, the message and the key digit
            ' are cleared and encbot and debot are enabled again.
            ui.Answer("Yes", "Yes", "Yes", "Yes")
            m.Button13.PerformClick()
            Assert.Equal(4, ui.Seen.Count)
            Assert.Equal("", m.maintxt.Text & m.xx0.Text)
            Assert.True(m.encbot.Enabled And m.debot.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            ' Each of the three exit commands asks the same question, and each No keeps main
            ' visible.
            ui.Answer("No", "No", "No")
            m.Button12.PerformClick()
            m.ExitToolStripMenuItem.PerformClick()
            m.ExitToolStripMenuItem1.PerformClick()
            Assert.Equal(Enumerable.Repeat("Do you want to exit the program ", 3), ui.Seen)
            Assert.True(m.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutContactAndUpdateOpenTheirWindows()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            ' With nothing queued, each window is pressed OK, or closed if it has no OK button, so
            ' each click returns before the next.
            ui.Answer()
            For Each item As ToolStripItem In {m.AboutToolStripMenuItem, m.AboutToolStripMenuItem1, m.AboutBrinoNoToolStripMenuItem,
                                                m.ContactMeToolStripMenuItem, m.ContactMeToolStripMenuItem1, m.UpdateToolStripMenuItem, m.UpdateBrinonoToolStripMenuItem}
                item.PerformClick()
            Next
            For Each button As Button In {m.Button1, m.Button4, m.Button6, m.Button27, m.Button28}
                button.PerformClick()
            Next
            ' Seen lists the windows in click order: three from the about items, two from the
            ' contact items, then seven Form3 entries from the two update items and five buttons.
            Assert.Equal({"abou", "abou", "abou", "conta", "conta", "Form3", "Form3", "Form3", "Form3", "Form3", "Form3", "Form3"}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub TheSettingsFallBackAfterForm3()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            ui.Answer()
            ' Each change shows Form3 once; once it is answered, the boxes are expected back at 4
            ' and Binary Code.
            m.ComboBox1.Text = "6"
            m.ComboBox2.SelectedIndex = 1
            Assert.Equal({"Form3", "Form3"}, ui.Seen)
            Assert.Equal("4", m.ComboBox1.Text)
            Assert.Equal("Binary Code", m.ComboBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheHelpBoxShowsTheHintOfTheControlUnderThePointer()
        Using ui As New Ui()
            Dim m As BrinoNo.main = ui.Open()
            Ui.MouseOver(m.Button14)
            Assert.Equal("lign Text Right", m.he.Text)
            ' Hovering over the form itself must restore the default hint.
            Ui.MouseOver(m)
            Assert.Equal("Place the mouse on the icon to help", m.he.Text)
            ' ratxt is emptied first, so the digits-only match proves that hovering over encbot
            ' fills it again.
            m.ratxt.Text = ""
            Ui.MouseOver(m.encbot)
            Assert.Equal("Click to start the encryption process", m.he.Text)
            Assert.Matches("^[0-9]+$", m.ratxt.Text)
            Dim hinted As New List(Of String)
            For Each button As Button In {m.Button9, m.Button10, m.Button11, m.Button12, m.Button13, m.Button15, m.Button16, m.Button17, m.Button18,
                                          m.Button19, m.Button20, m.Button21, m.Button22, m.Button23, m.Button24, m.Button25, m.Button26, m.Button27, m.Button28}
                Ui.MouseOver(button)
                hinted.Add(m.he.Text)
            Next
            ' Nineteen buttons giving nineteen distinct texts means no two of them share a hint.
            Assert.Equal(19, hinted.Distinct().Count())
        End Using
    End Sub
End Class
