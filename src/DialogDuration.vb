''' <summary>
''' A modal dialog for choosing either the whole year or one quarter. On load it checks the radio
''' button matching the integer in Tag: 0 for the year, 1 to 4 for a quarter. Each radio's
''' CheckedChanged copies its caption into QtrSelected. The caller reads QtrSelected after
''' ShowDialog returns with OK.
''' </summary>
Public Class DialogDuration
    Public QtrSelected As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        MyBase.DialogResult = System.Windows.Forms.DialogResult.OK
        MyBase.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        MyBase.DialogResult = System.Windows.Forms.DialogResult.Cancel
        MyBase.Close()
    End Sub
    Private Sub rdioCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdioYear.CheckedChanged, rdio4thQTR.CheckedChanged, rdio3rdQTR.CheckedChanged, rdio2ndQTR.CheckedChanged, rdio1stQTR.CheckedChanged
        ' The sender is typed as Object, so reading its text relies on late binding.
        QtrSelected = sender.text
    End Sub
    Private Sub DialogDuration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Tag values outside 0 to 4 check no button here.
            Select Case MyBase.Tag
                Case 0
                    rdioYear.Checked = True
                Case 4
                    rdio4thQTR.Checked = True
                Case 3
                    rdio3rdQTR.Checked = True
                Case 2
                    rdio2ndQTR.Checked = True
                Case 1
                    rdio1stQTR.Checked = True
            End Select
            ' This runs after the Checked changes, so the starting value comes from the toolbar
            ' button text of the PayChecks window that opened the dialog, not from Tag.
            QtrSelected = CType(Owner, PayChecks).ToolStripButtonDuration.Text
        Catch ex As Exception
            ' If Owner is not a PayChecks form, the cast above throws and only this message shows.
            ' QtrSelected then keeps the caption set by the radio handler.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
