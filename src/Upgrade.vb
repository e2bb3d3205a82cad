''' <summary>
''' Shows a web page in the embedded browser, chosen by the form's Tag when it loads. While the form
''' is open, the EzPayroll toolbar and its main menus are disabled. Closing the form re-enables them
''' and shows Main through EzPayroll.ShowForm.
''' </summary>
Public Class Upgrade

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub Upgrade_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables exactly the items that Upgrade_Load disabled.
        With EzPayroll
            .ToolStrip.Enabled = True
            .ToolStripMenuItemMaintenance.Enabled = True
            .ToolStripMenuItemView.Enabled = True
            .ToolStripMenuItemUpgrade.Enabled = True
            .ToolStripMenuItemHelp.Enabled = True
            .HomePageToolStripMenuItem.Enabled = True
        End With
        EzPayroll.ToolStrip.Enabled = True
        EzPayroll.ShowForm(Main)

    End Sub

    Private Sub Upgrade_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Keeps the toolbar and these menus unusable until FormClosed restores them.
        With EzPayroll
            .ToolStrip.Enabled = False
            .ToolStripMenuItemMaintenance.Enabled = False
            .ToolStripMenuItemView.Enabled = False
            .ToolStripMenuItemUpgrade.Enabled = False
            .ToolStripMenuItemHelp.Enabled = False
            .HomePageToolStripMenuItem.Enabled = False
        End With

        ' Tag must be set before Load. Any other value, including Nothing, matches no case and
        ' leaves the browser without a page.
        Select Case Me.Tag
            Case "Upgrade"
                ' The request page gets the product id from MyStat.InternalInfo.PID as its
                ' productid query value.
                WebBrowser1.Navigate(New System.Uri("http://vendor.example/ezwagez/UpgradeRequest.html" & "?Product=EzWagez%201.0" & "&productid=" & MyStat.InternalInfo.PID))
            Case "Home"
                WebBrowser1.Navigate(New System.Uri("http://vendor.example"))
            Case "Help"
                WebBrowser1.Navigate(New System.Uri("http://vendor.example/ez/ezwagez.htm"))
        End Select
    End Sub
End Class
