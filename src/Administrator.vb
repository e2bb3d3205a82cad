''' <summary>
''' Copies the PID, status and start date from MyStat.InternalInfo into text boxes on load, and
''' closes the form from its button.
''' </summary>
Public Class Administrator

    ''' <summary>
    ''' Shows this installation's registration details, read-only. Nothing here changes them.
    ''' </summary>
    Private Sub Administrator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If reading any value throws, its message is shown and the boxes after the failing one
        ' keep their previous text.
        Try
            With MyStat.InternalInfo
                Me.TextBoxPID.Text = .PID
                Me.TextBoxStatus.Text = .STatus.ToString
                Me.TextBoxDateStarted.Text = .DateStarted
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.Close()
    End Sub
End Class
