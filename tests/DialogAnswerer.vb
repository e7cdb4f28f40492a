''' <summary>
''' Answers the modal dialogs that a click in a test opens: its timer ticks inside the dialog's
''' own message loop and hands each dialog, once per showing, to answer. Answered lists the
''' dialogs in the order they were answered (a file dialog shows the same form each time).
''' </summary>
Friend Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Answered As New List(Of Form)
    Private ReadOnly showing As New List(Of Form)
    Private ReadOnly answer As Action(Of Form)
    Private ReadOnly tmr As New Timer With {.Interval = 100}
    Private failure As Exception

    ''' <summary>
    ''' With no answer given, each dialog is accepted, as its default button does.
    ''' </summary>
    Public Sub New(Optional ByVal answer As Action(Of Form) = Nothing)
        Me.answer = If(answer, Sub(f) CType(f.AcceptButton, Button).PerformClick())
        AddHandler tmr.Tick, AddressOf Tick
        tmr.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible AndAlso Not showing.Contains(f) Then
                showing.Add(f)
                AddHandler f.VisibleChanged, AddressOf Hidden
                Answered.Add(f)
                ' Answered from the message queue, so a dialog that the answer opens gets a tick too.
                f.BeginInvoke(New Action(Of Form)(AddressOf Reply), f)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' A failed answer closes its dialog, and Dispose fails the test with it.
    ''' </summary>
    Private Sub Reply(ByVal f As Form)
        Try
            answer(f)
        Catch ex As Exception
            failure = ex
            f.Close()
        End Try
    End Sub

    Private Sub Hidden(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Form = CType(sender, Form)
        If Not f.Visible Then
            RemoveHandler f.VisibleChanged, AddressOf Hidden
            showing.Remove(f)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Class
