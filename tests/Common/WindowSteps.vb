' Shared by the test projects: drives the windows that a ShowDialog opens. While it listens, the first shown
' window that has a step (by form name) gets it once, from Application.Idle, since ShowDialog blocks the test.
' A step that throws closes its window; Dispose stops listening and throws what the step threw.
Public NotInheritable Class WindowSteps
    Implements IDisposable

    Private ReadOnly Steps As Dictionary(Of String, Action(Of System.Windows.Forms.Form))
    ' Also closes a shown window that has no step (a wizard step the test leaves open).
    Private ReadOnly CloseOthers As Boolean
    Private Failure As Exception

    Public Sub New(ByVal steps As Dictionary(Of String, Action(Of System.Windows.Forms.Form)), Optional ByVal closeOthers As Boolean = False)
        Me.Steps = steps
        Me.CloseOthers = closeOthers
        AddHandler System.Windows.Forms.Application.Idle, AddressOf OnIdle
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler System.Windows.Forms.Application.Idle, AddressOf OnIdle
        If Failure IsNot Nothing Then Throw Failure
    End Sub

    Private Sub OnIdle(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
            If f.Visible AndAlso (CloseOthers OrElse Steps.ContainsKey(f.Name)) Then
                If Steps.ContainsKey(f.Name) Then
                    Dim act As Action(Of System.Windows.Forms.Form) = Steps(f.Name)
                    Steps.Remove(f.Name)
                    Try
                        act(f)
                    Catch ex As Exception
                        Failure = ex
                        f.Close()
                    End Try
                Else
                    f.Close()
                End If
                Exit For
            End If
        Next
    End Sub
End Class
