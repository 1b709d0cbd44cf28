<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows in a test: shows main as the program does and answers each modal
''' window that it opens. A timer on the test's thread (it ticks inside the modal loops) presses,
''' in each window other than main, the button that the next answer names ("OK" when none is left)
''' and notes what the window showed: a message box's text (read from Mono's MessageBoxForm), else
''' the window's name, else its title.
''' </summary>
Friend NotInheritable Class Ui
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public Window As BrinoNo.main
    ''' <summary>Close main once a window has been answered (for a start through My.Application).</summary>
    Public CloseMain As Boolean
    Private ReadOnly pending As New Queue(Of String)
    Private ReadOnly ticksShown As New Dictionary(Of Form, Integer)
    Private WithEvents ticker As New Timer With {.Interval = 100}

    Public Sub New()
        ticker.Start()
    End Sub

    ''' <summary>A new main, shown: Form4 shows modally while it loads and is answered OK.</summary>
    Public Function Open() As BrinoNo.main
        Window = New BrinoNo.main()
        Window.Show()
        Window.Activate()
        Seen.Clear()
        Return Window
    End Function

    ''' <summary>Forgets what was seen and queues the answers to the next windows.</summary>
    Public Sub Answer(ParamArray answers() As String)
        Seen.Clear()
        For Each text As String In answers
            pending.Enqueue(text)
        Next
    End Sub

    ''' <summary>Runs the steps of an encryption or decryption as its timer would, to the end.</summary>
    Public Sub Finish(stepBox As TextBox, timer As Timer)
        For tick As Integer = 1 To 200
            If Not timer.Enabled Then Exit For
            stepBox.Text = Val(stepBox.Text) + 1
        Next
    End Sub

    ''' <summary>Raises a control's MouseMove, as the pointer passing over it does.</summary>
    Public Shared Sub MouseOver(target As Control)
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(target, New Object() {New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)})
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not shown.Visible Then Continue For
            If TypeOf shown Is BrinoNo.main Then
                If CloseMain AndAlso Seen.Count > 0 Then
                    Window = CType(shown, BrinoNo.main)
                    shown.Close()
                End If
                Continue For
            End If
            ' A window is answered once, on its second tick, when it has settled (Mono's file dialog
            ' hangs when pressed at once).
            Dim ticks As Integer = 0
            ticksShown.TryGetValue(shown, ticks)
            ticksShown(shown) = ticks + 1
            If ticks = 0 Then AddHandler shown.VisibleChanged, AddressOf Forget
            If ticks <> 1 Then Continue For
            Dim text As FieldInfo = shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Seen.Add(If(text IsNot Nothing, CStr(text.GetValue(shown)), If(shown.Name <> "", shown.Name, shown.Text)))
            Dim wanted As String = If(pending.Count > 0, pending.Dequeue(), "OK")
            Dim button As Button = FindButton(shown, wanted)
            If button Is Nothing Then shown.Close() Else button.PerformClick()
        Next
    End Sub

    ''' <summary>A window that closes is answered anew when it shows again.</summary>
    Private Sub Forget(sender As Object, e As EventArgs)
        Dim window As Form = CType(sender, Form)
        If window.Visible Then Return
        ticksShown.Remove(window)
        RemoveHandler window.VisibleChanged, AddressOf Forget
    End Sub

    Private Shared Function FindButton(parent As Control, text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return CType(child, Button)
            Dim inner As Button = FindButton(child, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Stop()
        ticker.Dispose()
        If Window IsNot Nothing Then Window.Dispose()
    End Sub
End Class
