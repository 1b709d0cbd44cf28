' Turns a row of text boxes into a one-digit-per-box entry chain, where a box holding a single
' character from 0 to 9 passes focus to the next box. The order runs xx4 through xx9, then zz0
' through zz4, then vv0, vv1 and finally vv2. Every handler applies the same three-way test to its
' own box's Text: a lone digit advances focus, an empty string does nothing, and anything else
' shows a message, refocuses the box and clears it. Clearing raises TextChanged again with an
' empty string, which the empty case absorbs, so the reset never repeats itself. The handlers keep
' no state of their own; the boxes' Text values are the only record of what was entered.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind each box's TextChanged event to its
    ''' handler; assigning a different TextBox to one of these fields moves that binding to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents xx9 As System.Windows.Forms.TextBox
    Friend WithEvents xx8 As System.Windows.Forms.TextBox
    Friend WithEvents xx7 As System.Windows.Forms.TextBox
    Friend WithEvents xx6 As System.Windows.Forms.TextBox
    Friend WithEvents xx5 As System.Windows.Forms.TextBox
    Friend WithEvents xx4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The whole Text is compared with each digit as a string, so only a value exactly one
    ''' character long can pass. For example, typing "7" moves focus to xx5, while "07", " 7" or a
    ''' pasted "12" all fall to Case Else and are wiped.
    ''' </summary>
    Private Sub x4_TextChanged(sender As Object, e As EventArgs) Handles xx4.TextChanged
        Select Case xx4.Text
            Case "0"
                xx5.Focus()
            Case "1"
                xx5.Focus()
            Case "2"
                xx5.Focus()
            Case "3"
                xx5.Focus()
            Case "4"
                xx5.Focus()
            Case "5"
                xx5.Focus()
            Case "6"
                xx5.Focus()
            Case "7"
                xx5.Focus()
            Case "8"
                xx5.Focus()
            Case "9"
                xx5.Focus()
            ' Reached when the box is emptied, including by the Else branch's own Text = ""
            ' assignment; returning here keeps that reset from showing the message a second time.
            Case ""
                Return ' do nothing
            Case Else
                ' MsgBox is modal, so focus leaves the form while the message is up; the next line
                ' puts it back in the rejected box before the text is cleared.
                MsgBox("input number 0 - 9")
                xx4.Focus()
                ' Clearing raises TextChanged again, and that nested call ends at Case "" above,
                ' leaving the box empty and focused for another try.
                xx4.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' A digit in xx5 sends focus to xx6. The box a digit came from is left as is, so clicking back
    ''' into a filled box can leave two characters in it, such as "34". That value is rejected and
    ''' erased rather than replaced by the new digit.
    ''' </summary>
    Private Sub x5_TextChanged(sender As Object, e As EventArgs) Handles xx5.TextChanged
        Select Case xx5.Text
            Case "0"
                xx6.Focus()
            Case "1"
                xx6.Focus()
            Case "2"
                xx6.Focus()
            Case "3"
                xx6.Focus()
            Case "4"
                xx6.Focus()
            Case "5"
                xx6.Focus()
            Case "6"
                xx6.Focus()
            Case "7"
                xx6.Focus()
            Case "8"
                xx6.Focus()
            Case "9"
                xx6.Focus()

            ' Same empty-text exit as in the first handler; without it, the clear in Case Else
            ' would pop the message again.
            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                xx5.Focus()
                xx5.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' A digit in xx6 moves focus to xx7; other text is rejected in the same way as in the handlers
    ''' above.
    ''' </summary>
    Private Sub x6_TextChanged(sender As Object, e As EventArgs) Handles xx6.TextChanged
        Select Case xx6.Text
            Case "0"
                xx7.Focus()
            Case "1"
                xx7.Focus()
            Case "2"
                xx7.Focus()
            Case "3"
                xx7.Focus()
            Case "4"
                xx7.Focus()
            Case "5"
                xx7.Focus()
            Case "6"
                xx7.Focus()
            Case "7"
                xx7.Focus()
            Case "8"
                xx7.Focus()
            Case "9"
                xx7.Focus()
            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                xx6.Focus()
                xx6.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' A digit in xx7 moves focus to xx8. Comparisons are against fixed ASCII digit strings, so
    ''' digits from other scripts or full-width forms count as invalid.
    ''' </summary>
    Private Sub x7_TextChanged(sender As Object, e As EventArgs) Handles xx7.TextChanged
        Select Case xx7.Text
            Case "0"
                xx8.Focus()
            Case "1"
                xx8.Focus()
            Case "2"
                xx8.Focus()
            Case "3"
                xx8.Focus()
            Case "4"
                xx8.Focus()
            Case "5"
                xx8.Focus()
            Case "6"
                xx8.Focus()
            Case "7"
                xx8.Focus()
            Case "8"
                xx8.Focus()
            Case "9"
                xx8.Focus()
            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                xx7.Focus()
                xx7.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' A digit in xx8 moves focus to xx9.
    ''' </summary>
    Private Sub x8_TextChanged(sender As Object, e As EventArgs) Handles xx8.TextChanged
        Select Case xx8.Text
            Case "0"
                xx9.Focus()
            Case "1"
                xx9.Focus()
            Case "2"
                xx9.Focus()
            Case "3"
                xx9.Focus()
            Case "4"
                xx9.Focus()
            Case "5"
                xx9.Focus()
            Case "6"
                xx9.Focus()
            Case "7"
                xx9.Focus()
            Case "8"
                xx9.Focus()
            Case "9"
                xx9.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                xx8.Focus()
                xx8.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' Last of the xx boxes; a digit here crosses into the zz group by focusing zz0, so the chain
    ''' runs across the differently named controls without a gap.
    ''' </summary>
    Private Sub x9_TextChanged(sender As Object, e As EventArgs) Handles xx9.TextChanged
        Select Case xx9.Text
            Case "0"
                zz0.Focus()
            Case "1"
                zz0.Focus()
            Case "2"
                zz0.Focus()
            Case "3"
                zz0.Focus()
            Case "4"
                zz0.Focus()
            Case "5"
                zz0.Focus()
            Case "6"
                zz0.Focus()
            Case "7"
                zz0.Focus()
            Case "8"
                zz0.Focus()
            Case "9"
                zz0.Focus()

            Case ""
                Return
            ' Only the box that raised the event is cleared; digits already entered in earlier
            ' boxes stay as they are.
            Case Else
                MsgBox("input number 0 - 9")
                xx9.Focus()
                xx9.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' First zz box; a digit moves focus to zz1.
    ''' </summary>
    Private Sub z0_TextChanged(sender As Object, e As EventArgs) Handles zz0.TextChanged
        Select Case zz0.Text
            Case "0"
                zz1.Focus()
            Case "1"
                zz1.Focus()
            Case "2"
                zz1.Focus()
            Case "3"
                zz1.Focus()
            Case "4"
                zz1.Focus()
            Case "5"
                zz1.Focus()
            Case "6"
                zz1.Focus()
            Case "7"
                zz1.Focus()
            Case "8"
                zz1.Focus()
            Case "9"
                zz1.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                zz0.Focus()
                zz0.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' A digit in zz1 moves focus to zz2.
    ''' </summary>
    Private Sub z1_TextChanged(sender As Object, e As EventArgs) Handles zz1.TextChanged
        Select Case zz1.Text
            Case "0"
                zz2.Focus()
            Case "1"
                zz2.Focus()
            Case "2"
                zz2.Focus()
            Case "3"
                zz2.Focus()
            Case "4"
                zz2.Focus()
            Case "5"
                zz2.Focus()
            Case "6"
                zz2.Focus()
            Case "7"
                zz2.Focus()
            Case "8"
                zz2.Focus()
            Case "9"
                zz2.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                zz1.Focus()
                zz1.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' A digit in zz2 moves focus to zz3.
    ''' </summary>
    Private Sub z2_TextChanged(sender As Object, e As EventArgs) Handles zz2.TextChanged
        Select Case zz2.Text
            Case "0"
                zz3.Focus()
            Case "1"
                zz3.Focus()
            Case "2"
                zz3.Focus()
            Case "3"
                zz3.Focus()
            Case "4"
                zz3.Focus()
            Case "5"
                zz3.Focus()
            Case "6"
                zz3.Focus()
            Case "7"
                zz3.Focus()
            Case "8"
                zz3.Focus()
            Case "9"
                zz3.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                zz2.Focus()
                zz2.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' A digit in zz3 moves focus to zz4.
    ''' </summary>
    Private Sub z3_TextChanged(sender As Object, e As EventArgs) Handles zz3.TextChanged
        Select Case zz3.Text
            Case "0"
                zz4.Focus()
            Case "1"
                zz4.Focus()
            Case "2"
                zz4.Focus()
            Case "3"
                zz4.Focus()
            Case "4"
                zz4.Focus()
            Case "5"
                zz4.Focus()
            Case "6"
                zz4.Focus()
            Case "7"
                zz4.Focus()
            Case "8"
                zz4.Focus()
            Case "9"
                zz4.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                zz3.Focus()
                zz3.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Last zz box; a digit crosses into the vv group by focusing vv0.
    ''' </summary>
    Private Sub z4_TextChanged(sender As Object, e As EventArgs) Handles zz4.TextChanged
        Select Case zz4.Text
            Case "0"
                vv0.Focus()
            Case "1"
                vv0.Focus()
            Case "2"
                vv0.Focus()
            Case "3"
                vv0.Focus()
            Case "4"
                vv0.Focus()
            Case "5"
                vv0.Focus()
            Case "6"
                vv0.Focus()
            Case "7"
                vv0.Focus()
            Case "8"
                vv0.Focus()
            Case "9"
                vv0.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                zz4.Focus()
                zz4.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' First vv box; a digit moves focus to vv1.
    ''' </summary>
    Private Sub v0_TextChanged(sender As Object, e As EventArgs) Handles vv0.TextChanged
        Select Case vv0.Text
            Case "0"
                vv1.Focus()
            Case "1"
                vv1.Focus()
            Case "2"
                vv1.Focus()
            Case "3"
                vv1.Focus()
            Case "4"
                vv1.Focus()
            Case "5"
                vv1.Focus()
            Case "6"
                vv1.Focus()
            Case "7"
                vv1.Focus()
            Case "8"
                vv1.Focus()
            Case "9"
                vv1.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                vv0.Focus()
                vv0.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' Final link: a digit in vv1 moves focus to vv2, the last control named in these handlers, so
    ''' the chain of automatic advances ends there.
    ''' </summary>
    Private Sub v1_TextChanged(sender As Object, e As EventArgs) Handles vv1.TextChanged
        Select Case vv1.Text
            Case "0"
                vv2.Focus()
            Case "1"
                vv2.Focus()
            Case "2"
                vv2.Focus()
            Case "3"
                vv2.Focus()
            Case "4"
                vv2.Focus()
            Case "5"
                vv2.Focus()
            Case "6"
                vv2.Focus()
            Case "7"
                vv2.Focus()
            Case "8"
                vv2.Focus()
            Case "9"
                vv2.Focus()

            Case ""
                Return
            Case Else
                MsgBox("input number 0 - 9")
                vv1.Focus()
                vv1.Text = ""
        End Select
    End Sub
End Class
