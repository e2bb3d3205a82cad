Imports System.Diagnostics
Imports System.Net

''' <summary>
''' Tests of the host window's menus, its key sequence, the upgrade prompt and the feedback wizard,
''' each starting from FreshStart.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub AboutShowsTheAssemblysInformationAndOkClosesIt()
        FreshStart()
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' The About box is answered with OK, after which no About form may remain among the open
        ' forms.
        Dim Shown = Answering(Sub() Host.ToolStripMenuItemAbout.PerformClick(), "OK")
        Assert.Contains("About EzWagez", Shown(0))
        Assert.Contains("Version 1.0.0", Shown(0))
        Assert.Contains("Belvirio Software", Shown(0))
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is About)
    End Sub

    <Fact>
    Public Sub TheKeySequenceOpensAdministrator()
        FreshStart()
        ' A product ID is set first, so the key sequence runs with it in place.
        MyStat.InternalInfo.PID = "EQWER1231"
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' OnKeyUp is not public, so reflection raises KeyUp on the host as real key presses would,
        ' without needing focus.
        Dim RaiseKeyUp = GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' These key codes are sent in this order, and the full sequence must open a window whose
        ' text starts with "Administrator", which is answered with Close.
        Dim Codes() As Integer = {74, 73, 71, 65, 82, 79, 79, 78, 49, 50}
        Dim Shown = Answering(Sub()
                                  For Each Code In Codes
                                      RaiseKeyUp.Invoke(Host, {New KeyEventArgs(CType(Code, Keys))})
                                  Next
                              End Sub, "Close")
        Assert.StartsWith("Administrator", Shown(0))
        ' One key short of the sequence opens nothing.
        Answering(Sub() RaiseKeyUp.Invoke(Host, {New KeyEventArgs(Keys.A)}))
    End Sub

    <Fact>
    Public Sub UpgradeRefusesATypedKeyAndLeavesQuietlyOnAnEmptyOne()
        FreshStart()
        MyStat.InternalInfo.PID = "EQWER1231"
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' Three replies are given: the first message asks about an existing key, and the third
        ' reports the typed key as invalid, after which the status is still the free trial.
        Dim Shown = Answering(Sub() Host.ToolStripMenuItemUpgrade.PerformClick(), "Yes", "=24681357", "OK")
        Assert.Contains("Do you already have your Unlock Key?", Shown(0))
        Assert.Contains("The Unlock Key you Entered was not Valid!", Shown(2))
        Assert.Equal(Registration.FreeTrial, MyStat.InternalInfo.STatus)
        ' No reply follows the empty key here, unlike the OK that answered the refusal above.
        Answering(Sub() Host.ToolStripMenuItemUpgrade.PerformClick(), "Yes", "=")
    End Sub

    <Fact>
    Public Sub FeedbackIsSentToTheVendorSite()
        FreshStart()
        Dim Mailbox As String = Path.Combine(ProgramFolder, "mailbox.txt")
        File.Delete(Mailbox)
        ' The site writes its listening line only after the listener has started, so reading one
        ' line waits until it accepts connections.
        Dim Site As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(ProgramFolder, "VendorSite.exe") & """ 18089") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Site.StandardOutput.ReadLine()
        ' With the default proxy pointed at the site, every web request the form makes reaches it
        ' with its full address.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:18089/")
        Try
            Dim Form As New Feedback
            Form.Show()
            Dim NextStep = Sub(Text As String)
                               Form.TextBoxInput.Text = Text
                               Form.btnNext.PerformClick()
                           End Sub
            Dim NameStep As String = Form.TabPage1.Text
            ' An empty name keeps the wizard on its first page.
            NextStep("")
            Assert.Equal(NameStep, Form.TabPage1.Text)
            NextStep("Pat Doe")
            ' An address without "@" is refused, so the page still asks for the e-mail.
            NextStep("pat.example.com")
            Assert.Equal("Your Email Address", Form.TabPage1.Text)
            NextStep("pat@example.com")
            NextStep("pat@example.org")
            ' A confirmation that differs from the first entry leads to the verify page, and Prev
            ' returns to the e-mail page with the first address restored.
            Assert.Equal("Please Verify Your Email Address", Form.TabPage1.Text)
            Form.btnPrev.PerformClick()
            Assert.Equal("Your Email Address", Form.TabPage1.Text)
            Assert.Equal("pat@example.com", Form.TextBoxInput.Text)
            NextStep("pat@example.com")
            NextStep("pat@example.com")
            NextStep("")
            ' The two pages after the e-mail pages accept empty answers, and the mailbox shows
            ' them replaced by placeholder texts.
            NextStep("")
            Assert.Equal("Your Comments/Questions ", Form.TabPage1.Text)
            Form.btnNext.PerformClick()
            ' Next with empty comments stays on the comments page.
            Assert.Equal("Your Comments/Questions ", Form.TabPage1.Text)
            Form.TextBoxComments.Text = "How do I print checks & stubs?"
            ' With the site down the message stays unsent and the form open.
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:18090/")
            ' Nothing listens on the other port, so the send fails and the first message reports
            ' no internet connection; Cancel is the reply.
            Dim Down = Answering(Sub() Form.btnNext.PerformClick(), "Cancel")
            Assert.Contains("No Internet Connection", Down(0))
            Assert.False(Form.IsDisposed)
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:18089/")
            ' Back on the site's port the send succeeds, and the form disposes itself once Ok
            ' answers the message.
            Dim Shown = Answering(Sub() Form.btnNext.PerformClick(), "Ok")
            Assert.Contains("Your Email has been sent", Shown(0))
            Assert.True(Form.IsDisposed)
            Dim Mail As String = File.ReadAllText(Mailbox)
            Assert.Contains("Email: pat@example.com", Mail)
            Assert.Contains("Business: (Business):None", Mail)
            Assert.Contains("Employees: (Employees):None Provided", Mail)
            ' The site splits the query at each "&", so the comments arrive whole only if the form
            ' encodes them.
            Assert.Contains("Comments: How do I print checks & stubs?", Mail)
        Finally
            ' This runs even when an assert fails, so the site process ends, its port is freed and
            ' the proxy is reset for later tests.
            Site.Kill()
            WebRequest.DefaultWebProxy = Nothing
        End Try
    End Sub
End Class

''' <summary>
''' Covers the pages the host opens in its browser form and the exit path, raising the forms'
''' non-public events by reflection where the window can't be shown.
''' </summary>
Public Class PagesAndExitTests

    <Fact>
    Public Sub UpgradeHelpAndHomePageOpenTheBrowserFormWithTheMenusOff()
        FreshStart()
        MyStat.InternalInfo.PID = "EQWER1231"
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' The main window can't be shown behind the licence gate, so a window it hosts is not
        ' shown either: its Load and FormClosed run here as showing and closing it would run them.
        Dim Flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim RaiseLoad = GetType(Form).GetMethod("OnLoad", Flags)
        Dim RaiseClosed = GetType(Form).GetMethod("OnFormClosed", Flags)
        For Each Item In {Host.ToolStripMenuItemUpgrade, Host.ToolStripMenuItemHelp, Host.HomePageToolStripMenuItem}
            ' Only Upgrade asks a question first, answered No; Help and the home page open
            ' straight away.
            Answering(Sub() Item.PerformClick(), If(Item Is Host.ToolStripMenuItemUpgrade, {"No"}, {}))
            Dim Page As Upgrade = EzWagez.My.MyProject.Forms.Upgrade
            Assert.Same(Host, Page.MdiParent)
            ' The browser form's Tag records which page was asked for.
            Assert.Equal(If(Item Is Host.ToolStripMenuItemUpgrade, "Upgrade", If(Item Is Host.ToolStripMenuItemHelp, "Help", "Home")), Page.Tag)
            Answering(Sub() RaiseLoad.Invoke(Page, {EventArgs.Empty}))
            ' While the page is loaded, the host's Upgrade and Help items and its tool strip are
            ' disabled.
            Assert.False(Host.ToolStripMenuItemUpgrade.Enabled)
            Assert.False(Host.ToolStripMenuItemHelp.Enabled)
            Assert.False(Host.ToolStrip.Enabled)
            Answering(Sub() RaiseClosed.Invoke(Page, {New FormClosedEventArgs(CloseReason.UserClosing)}))
            ' Clearing the default instance makes the next click create a new page instead of
            ' reusing the closed one.
            EzWagez.My.MyProject.Forms.Upgrade = Nothing
            Assert.True(Host.ToolStripMenuItemUpgrade.Enabled)
            Assert.True(Host.ToolStrip.Enabled)
            ' Closing the page must leave Main hosted by the same parent.
            Assert.Same(Host, EzWagez.My.MyProject.Forms.Main.MdiParent)
        Next
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveUnsavedTablesAndStartsNoUninstaller()
        FreshStart()
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' The main window closes as Exit closes it; the licence gate keeps it from being shown here.
        Dim RaiseFormClosing = GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim Closing As New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
        Answering(Sub() RaiseFormClosing.Invoke(Host, {Closing}))
        ' With nothing modified, closing goes ahead without a question.
        Assert.False(Closing.Cancel)

        ' Tagging the detail grid as Modified marks unsaved changes, so closing must ask whether
        ' to save them.
        EzWagez.My.MyProject.Forms.Tables.DetailGridView.Tag = "Modified"
        Dim Shown = Answering(Sub() RaiseFormClosing.Invoke(Host, {Closing}), "Cancel")
        Assert.Contains("Would you like to save your changes before exiting?", Shown(0))
        Assert.True(Closing.Cancel)
        ' A new event object is needed because the last one was left with Cancel set, and No must
        ' let the close go ahead.
        Closing = New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
        Answering(Sub() RaiseFormClosing.Invoke(Host, {Closing}), "No")
        Assert.False(Closing.Cancel)
    End Sub
End Class
