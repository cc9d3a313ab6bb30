''' <summary>
''' Answers the message boxes that the code under test opens: a timer, which still ticks in a
''' box's modal loop, clicks in each open box the button with the next of the given answers.
''' Caption and message of each answered box are kept.
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Runs just before each answer, while the box is still open.</summary>
    Public OnAnswer As Action = Sub()
                                End Sub
    Private ReadOnly _answers As Queue(Of String)
    Private WithEvents _timer As New Timer With {.Interval = 300}

    Public Sub New(ByVal ParamArray answers() As String)
        _answers = New Queue(Of String)(answers)
        _timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If box.GetType().Name <> "MessageBoxForm" OrElse _answers.Count = 0 Then Continue For
            For Each button As Control In box.Controls.Cast(Of Control)().ToArray()
                If button.Text = _answers.Peek() Then
                    Captions.Add(box.Text)
                    Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(box)))
                    OnAnswer()
                    _answers.Dequeue()
                    CType(button, Button).PerformClick()
                    Return
                End If
            Next
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
