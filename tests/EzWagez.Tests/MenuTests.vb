Imports System.Diagnostics
Imports System.Net

Public Class MenuTests

    <Fact>
    Public Sub AboutShowsTheAssemblysInformationAndOkClosesIt()
        FreshStart()
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        Dim Shown = Answering(Sub() Host.ToolStripMenuItemAbout.PerformClick(), "OK")
        Assert.Contains("About EzWagez", Shown(0))
        Assert.Contains("Version 1.0.0", Shown(0))
        Assert.Contains("Belvirio Software", Shown(0))
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is About)
    End Sub

    <Fact>
    Public Sub TheKeySequenceOpensAdministrator()
        FreshStart()
        MyStat.InternalInfo.PID = "EQWER1231"
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        Dim RaiseKeyUp = GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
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
        Dim Shown = Answering(Sub() Host.ToolStripMenuItemUpgrade.PerformClick(), "Yes", "=24681357", "OK")
        Assert.Contains("Do you already have your Unlock Key?", Shown(0))
        Assert.Contains("The Unlock Key you Entered was not Valid!", Shown(2))
        Assert.Equal(Registration.FreeTrial, MyStat.InternalInfo.STatus)
        Answering(Sub() Host.ToolStripMenuItemUpgrade.PerformClick(), "Yes", "=")
    End Sub

    <Fact>
    Public Sub FeedbackIsSentToTheVendorSite()
        FreshStart()
        Dim Mailbox As String = Path.Combine(ProgramFolder, "mailbox.txt")
        File.Delete(Mailbox)
        Dim Site As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(ProgramFolder, "VendorSite.exe") & """ 18089") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Site.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:18089/")
        Try
            Dim Form As New Feedback
            Form.Show()
            Dim NextStep = Sub(Text As String)
                               Form.TextBoxInput.Text = Text
                               Form.btnNext.PerformClick()
                           End Sub
            NextStep("Pat Doe")
            NextStep("pat@example.com")
            NextStep("pat@example.org")
            Assert.Equal("Please Verify Your Email Address", Form.TabPage1.Text)
            NextStep("pat@example.com")
            NextStep("")
            NextStep("")
            Assert.Equal("Your Comments/Questions ", Form.TabPage1.Text)
            Form.btnNext.PerformClick()
            Assert.Equal("Your Comments/Questions ", Form.TabPage1.Text)
            Form.TextBoxComments.Text = "How do I print checks?"
            Dim Shown = Answering(Sub() Form.btnNext.PerformClick(), "Ok")
            Assert.Contains("Your Email has been sent", Shown(0))
            Assert.True(Form.IsDisposed)
            Dim Mail As String = File.ReadAllText(Mailbox)
            Assert.Contains("Email: pat@example.com", Mail)
            Assert.Contains("Business: (Business):None", Mail)
            Assert.Contains("Employees: (Employees):None Provided", Mail)
            Assert.Contains("Comments: How do I print checks?", Mail)
        Finally
            Site.Kill()
            WebRequest.DefaultWebProxy = Nothing
        End Try
    End Sub
End Class
