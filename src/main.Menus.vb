' Handlers for the main form's menus, buttons and hover hints, mostly forwarding to the
' RichTextBox maintxt, to dialog forms, or to helper routines elsewhere in the class. Three
' one-character boxes, vv2, vv3 and vv4, form a chain: a valid digit in one moves focus to the
' next, and anything else is rejected and cleared. MouseMove handlers write a hint into the label
' he, which then shows the last control hovered until another hint replaces it. Both Print items
' copy maintxt.Text into StringToPrint before calling prnDoc.Print. When the form loads, Form4 is
' shown modally first.
Imports System.Drawing.Text
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Media

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hint label shared by every MouseMove handler below; nothing here clears it, so the last hint
    ''' stays until another control is hovered.
    ''' </summary>
    Friend WithEvents he As System.Windows.Forms.Label
    ''' <summary>
    ''' The message or code text that every edit, format, print and clear action in this file works
    ''' on.
    ''' </summary>
    Friend WithEvents maintxt As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Shared by MoreToolStripMenuItem and TypeFontsToolStripMenuItem, so whichever is opened
    ''' second starts from the font picked through the other.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents prnDoc As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Both Print handlers set this from maintxt.Text just before prnDoc.Print, so the text printed
    ''' is the text at the moment of the click.
    ''' </summary>
    Private StringToPrint As String

    ''' <summary>
    ''' Takes exactly one digit in vv2 and moves focus to vv3. Because the whole text is compared, a
    ''' second character turns "1" into "12", which falls to Case Else and is rejected.
    ''' </summary>
    Private Sub v2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vv2.TextChanged
        Select Case vv2.Text
            Case "0"
                vv3.Focus()
            Case "1"
                vv3.Focus()
            Case "2"
                vv3.Focus()
            Case "3"
                vv3.Focus()
            Case "4"
                vv3.Focus()
            Case "5"
                vv3.Focus()
            Case "6"
                vv3.Focus()
            Case "7"
                vv3.Focus()
            Case "8"
                vv3.Focus()
            Case "9"
                vv3.Focus()
            ' Empty text must exit quietly, because the Else branch below sets Text to "" and so
            ' raises this event again; without this case the warning would loop.
            Case ""
                Exit Sub
            ' Anything that is not exactly one digit arrives here, such as "a", "12" or "-".
            Case Else
                MsgBox("input number 0 - 9")
                ' Focus is put back before clearing, and the clearing raises TextChanged again
                ' with "", which the empty case ends.
                vv2.Focus()
                vv2.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Same rule as vv2 one step on: a single digit moves focus to vv4, an empty box is ignored,
    ''' and anything else is warned about and cleared.
    ''' </summary>
    Private Sub v3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vv3.TextChanged
        Select Case vv3.Text
            Case "0"
                vv4.Focus()
            Case "1"
                vv4.Focus()
            Case "2"
                vv4.Focus()
            Case "3"
                vv4.Focus()
            Case "4"
                vv4.Focus()
            Case "5"
                vv4.Focus()
            Case "6"
                vv4.Focus()
            Case "7"
                vv4.Focus()
            Case "8"
                vv4.Focus()
            Case "9"
                vv4.Focus()
            Case ""
                Exit Sub
            Case Else
                MsgBox("input number 0 - 9")
                vv3.Focus()
                vv3.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' vv4 is the last box in the chain, so a valid digit just stays and focus does not move; only
    ''' invalid text is warned about and cleared.
    ''' </summary>
    Private Sub v4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vv4.TextChanged

        Select Case vv4.Text
            ' "0" has no statements, but nothing follows End Select, so it ends the same way as
            ' the Exit Sub cases for the other digits.
            Case "0"

            Case "1"
                Exit Sub
            Case "2"
                Exit Sub
            Case "3"
                Exit Sub
            Case "4"
                Exit Sub
            Case "5"
                Exit Sub
            Case "6"
                Exit Sub
            Case "7"
                Exit Sub
            Case "8"
                Exit Sub
            Case "9"
                Exit Sub
            Case ""
                Exit Sub
            Case Else
                MsgBox("input number 0 - 9")
                vv4.Focus()
                vv4.Text = ""
        End Select


    End Sub

    ''' <summary>
    ''' Paste, Cut and Copy act on maintxt's current selection through the system clipboard.
    ''' </summary>
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        maintxt.Paste()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        maintxt.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        maintxt.Copy()
    End Sub

    ''' <summary>
    ''' SelectAll must come first so Copy takes the whole text, not the old selection; the whole
    ''' text stays selected afterwards.
    ''' </summary>
    Private Sub CopyAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllToolStripMenuItem1.Click
        maintxt.SelectAll()
        maintxt.Copy()
    End Sub

    ''' <summary>
    ''' Captures the text into StringToPrint and then prints through prnDoc straight away, with no
    ''' print dialog in this handler.
    ''' </summary>
    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        StringToPrint = maintxt.Text
        prnDoc.Print()
    End Sub

    ''' <summary>
    ''' The new font is built from maintxt.Font, the control's base font, not from the selection's
    ''' font, with Bold as its only style. A selection that was underlined or in another face or
    ''' size becomes the base font in bold.
    ''' </summary>
    Private Sub BoldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoldToolStripMenuItem.Click
        Dim FontBold As Font = New Font(maintxt.Font, FontStyle.Bold)
        maintxt.SelectionFont = FontBold
    End Sub


    ''' <summary>
    ''' Same construction as Bold: the base font with Underline as the only style, so any bold or
    ''' other font on the selection is replaced.
    ''' </summary>
    Private Sub UnderlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnderlineToolStripMenuItem.Click
        Dim FontUnderline As Font = New Font(maintxt.Font, FontStyle.Underline)
        maintxt.SelectionFont = FontUnderline
    End Sub
    Private Sub MoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreToolStripMenuItem.Click
        ' The font is applied only on OK, as col() does with its colour.
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            ' With nothing selected, this sets the font used for text typed next at the caret.
            maintxt.SelectionFont = FontDialog1.Font
        End If
    End Sub

    ''' <summary>
    ''' Hands off to col(), the same routine ColorLinesToolStripMenuItem calls, so the two menu
    ''' items act the same.
    ''' </summary>
    Private Sub ColorFontsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorFontsToolStripMenuItem.Click
        col()
    End Sub
    ''' <summary>
    ''' AboutToolStripMenuItem, AboutToolStripMenuItem1 and AboutBrinoNoToolStripMenuItem all open abou.
    ''' The Update and Contact items are also duplicated, so change each group together.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        abou.ShowDialog()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        abou.ShowDialog()
    End Sub


    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Form3 is also opened modally by ComboBox1_TextChanged whenever the count is set to
        ' anything but "4".
        Form3.ShowDialog()
    End Sub

    Private Sub ContactMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactMeToolStripMenuItem.Click
        conta.ShowDialog()
    End Sub

    ''' <summary>
    ''' The items ending in 1 call the routines ending in pss (clexpss, clezpss, clevpss). The items
    ''' without the 1 call clex, clez and clev, which AllToolStripMenuItem also runs.
    ''' </summary>
    Private Sub KeyDigitalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyDigitalToolStripMenuItem1.Click
        clexpss()
    End Sub

    Private Sub DigitalFingerprintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalFingerprintToolStripMenuItem1.Click
        clezpss()
    End Sub

    Private Sub SignatureToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignatureToolStripMenuItem1.Click
        clevpss()
    End Sub

    Private Sub KeyDigitalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyDigitalToolStripMenuItem.Click
        clex()
    End Sub

    Private Sub DigitalFingerprintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalFingerprintToolStripMenuItem.Click
        clez()
    End Sub
    Private Sub SignatureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignatureToolStripMenuItem.Click
        clev()
    End Sub

  
    ''' <summary>
    ''' Blanks only the text box; the three routines run by AllToolStripMenuItem are not called.
    ''' </summary>
    Private Sub MessageTheCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageTheCodeToolStripMenuItem.Click
        maintxt.Text = ""
    End Sub

    ''' <summary>
    ''' Runs clex, clez and clev in that order and then blanks maintxt, so it does the three single
    ''' items and MessageTheCode in one click.
    ''' </summary>
    Private Sub AllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem.Click
        clex()
        clez()
        clev()
        maintxt.Text = ""
    End Sub

    ''' <summary>
    ''' Same behaviour as MoreToolStripMenuItem: the font is applied only on OK.
    ''' </summary>
    Private Sub TypeFontsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeFontsToolStripMenuItem.Click
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            maintxt.SelectionFont = FontDialog1.Font
        End If
    End Sub

   
    ''' <summary>
    ''' Same action as ColorFontsToolStripMenuItem; both call col().
    ''' </summary>
    Private Sub ColorLinesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorLinesToolStripMenuItem.Click
        col()

    End Sub

    ''' <summary>
    ''' Same as CopyAllToolStripMenuItem1: select everything first so Copy takes the whole text.
    ''' </summary>
    Private Sub CopyAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllToolStripMenuItem.Click
        maintxt.SelectAll()
        maintxt.Copy()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        maintxt.SelectAll()

    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        maintxt.Cut()

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        maintxt.Paste()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        maintxt.Copy()
    End Sub

    ''' <summary>
    ''' open() and save() hold the file handling; these items only forward to them.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        open()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        StringToPrint = maintxt.Text
        prnDoc.Print()
    End Sub

    ''' <summary>
    ''' Only a No answer keeps the program running. On Yes, End stops the whole program at once
    ''' instead of closing the form in the usual way. Button12 and ExitToolStripMenuItem1 repeat
    ''' this check word for word.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If MsgBox("Do you want to exit the program ", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "BrinoNo") = vbNo Then Exit Sub
        End
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If MsgBox("Do you want to exit the program ", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "BrinoNo") = vbNo Then Exit Sub
        End
    End Sub

    Private Sub AboutBrinoNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBrinoNoToolStripMenuItem.Click
        abou.ShowDialog()

    End Sub

    Private Sub ContactMeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactMeToolStripMenuItem1.Click
        conta.ShowDialog()

    End Sub

    Private Sub UpdateBrinonoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateBrinonoToolStripMenuItem.Click
        Form3.ShowDialog()

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        If MsgBox("Do you want to exit the program ", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "BrinoNo") = vbNo Then Exit Sub
        End
    End Sub

    ''' <summary>
    ''' ComboBox1 and Label4 show the same hint, so hovering the label or the box explains the
    ''' repetition count.
    ''' </summary>
    Private Sub ComboBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseMove
        he.Text = "Select the number of repeating the process of encryption of the character."
    End Sub

    ''' <summary>
    ''' Only "4" is accepted. Any other choice, say "2", opens Form3 modally and then forces the
    ''' text back to "4". That reset raises this event again with "4", which takes the empty branch,
    ''' so it does not loop.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        If ComboBox1.Text = "4" Then
        Else
            Form3.ShowDialog()
            ComboBox1.Text = "4"

        End If

    End Sub

    ''' <summary>
    ''' The GroupBox hints appear only when the pointer is over the box itself, not over the child
    ''' controls inside it, which have their own handlers or none.
    ''' </summary>
    Private Sub GroupBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox5.MouseMove
        he.Text = "Used in the encryption of the fun first, second, third and fourth."
    End Sub

    Private Sub GroupBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox6.MouseMove
        he.Text = "User to ensure the authenticity of the encrypted message."
    End Sub

    Private Sub GroupBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox7.MouseMove
        he.Text = "User to integrate key digital and digital fingerprint for encryption and decryption."
    End Sub

    ''' <summary>
    ''' Button1, Button4 and Button6 give hints for the key digital, digital fingerprint and
    ''' signature groups in that order; Button21/24/26 and Button22/23/25 follow the same order.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        he.Text = "Click to get more funds numeric key."
    End Sub

    Private Sub Button4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        he.Text = "Click to get more funds, a digital fingerprint."
    End Sub

    Private Sub Button6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseMove
        he.Text = "Click to get more funds signature."
    End Sub

    Private Sub Button21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button21.MouseMove
        he.Text = "Clear key digital boxes."
    End Sub

    Private Sub Button24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button24.MouseMove
        he.Text = "Clear key Digital fingerprint boxes."
    End Sub

    Private Sub Button26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button26.MouseMove
        he.Text = "Clear signature boxes."
    End Sub

    Private Sub Button22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseMove
        he.Text = "Show or Hide key digital"
    End Sub

    Private Sub Button23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button23.MouseMove
        he.Text = "Show or Hide Digital fingerprint"
    End Sub

    Private Sub Button25_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button25.MouseMove
        he.Text = "Show or Hide signature"
    End Sub

    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        he.Text = "Select the number of repeating the process of encryption of the character."
    End Sub

    ''' <summary>
    ''' Label5 has its own hint; ComboBox1 does not show this text.
    ''' </summary>
    Private Sub Label5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label5.MouseMove
        he.Text = "Select the type of encryption for the character."
    End Sub

    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        he.Text = "Open an external file of type *.txt "
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        he.Text = "Save the message / code as an external type *.txt "
    End Sub

    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        he.Text = "Print"
    End Sub

    Private Sub Button7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseMove
        he.Text = "Copy"
    End Sub

    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        he.Text = "Cut"
    End Sub

    Private Sub Button9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseMove
        he.Text = "Paste"
    End Sub

    Private Sub Button10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseMove
        he.Text = "Align Text Left"
    End Sub

    Private Sub Button11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseMove
        he.Text = "Text Center"
    End Sub

    Private Sub Button14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseMove
        he.Text = "lign Text Right"
    End Sub

    Private Sub Button15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button15.MouseMove
        he.Text = "Change the font color"
    End Sub

    Private Sub Button16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button16.MouseMove
        he.Text = "Font type Bold "
    End Sub

    Private Sub Button17_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button17.MouseMove
        he.Text = "Font type Italic "
    End Sub

    Private Sub Button18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button18.MouseMove
        he.Text = "Font type Underline "
    End Sub

    Private Sub Button19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button19.MouseMove
        he.Text = "More font options (font size, type ...)"
    End Sub

    Private Sub Button20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button20.MouseMove
        he.Text = "Copy All Message / Symbols"
    End Sub

    Private Sub Button28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button28.MouseMove
        he.Text = "More tools"
    End Sub

    ''' <summary>
    ''' debot's hint names decryption; its Click handler is not in this file.
    ''' </summary>
    Private Sub debot_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles debot.MouseMove
        he.Text = "Click to start the process of decryption"
    End Sub

    Private Sub Button27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button27.MouseMove
        he.Text = "Add a document to encrypt the contents of images (Access,Exel..)"
    End Sub

    Private Sub Button13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseMove
        he.Text = "Start a new project"
    End Sub

    ''' <summary>
    ''' Hovering Button12 only shows the hint; clicking it runs the exit prompt in Button12_Click.
    ''' </summary>
    Private Sub Button12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseMove
        he.Text = "Exit System"
    End Sub

    ''' <summary>
    ''' ShowDialog blocks inside Load, so the main form does not appear until Form4 is closed.
    ''' </summary>
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form4.ShowDialog()
    End Sub
End Class
