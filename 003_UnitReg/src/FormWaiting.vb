''' <summary>
''' Shows progress with a status line and an optional cancel button, updated from any thread, with
''' the progress value also deciding whether the form is visible.
''' </summary>
Public Class FormWaiting
    Delegate Sub SetUpdateProgressBar(ByVal str As String, ByVal Value As Double, ByVal Cancelable As Boolean)
    Public Sub UpdateProgressBar(ByVal str As String, ByVal Value As Double, ByVal Cancelable As Boolean)
        ' Calls from another thread are re-sent to the form's own thread with the same arguments.
        If InvokeRequired Then
            Invoke(New SetUpdateProgressBar(AddressOf UpdateProgressBar), str, Value, Cancelable)
        Else
            Try
                btnCancelSett.Visible = Cancelable
                ProgressB.EditValue = Value
                LbStatus.Text = str
                ' Any negative value hides the form.
                If Value < 0 Then
                    Visible = False
                Else
                    ' Only values strictly between 0 and 100 show the form; 0 or 100 leave its
                    ' visibility unchanged.
                    If Value > 0 And Value < 100 Then
                        If Visible = False Then
                            Visible = True
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub btnCancelSett_Click(sender As Object, e As EventArgs) Handles btnCancelSett.Click
        ' Cancel only hides the form.
        Visible = False
    End Sub
End Class
