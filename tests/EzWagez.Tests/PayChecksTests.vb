Public Class PayChecksTests

    ''' <summary>The main screen on the given employee, and PayChecks opened on it as the Paychecks button does.</summary>
    Private Shared Function OpenPayChecks(ByVal SSN As String) As PayChecks
        Dim Screen As Main = EzWagez.My.MyProject.Forms.Main
        Screen.Show()
        Settle()
        Screen.EmployeesBindingSource.Position = Screen.EmployeesBindingSource.Find("SSN", SSN)
        Dim Checks As New PayChecks
        Answering(Sub() Checks.Show())
        Return Checks
    End Function

    ''' <summary>New, the hours or gross typed in, then Calculate.</summary>
    Private Shared Sub NewCheck(ByVal Checks As PayChecks, ByVal CheckNo As String, Optional ByVal Hours As String = Nothing, _
                                Optional ByVal OvertimeHours As String = "", Optional ByVal Gross As String = Nothing)
        Answering(Sub() Checks.NewToolStripButton.PerformClick())
        Type(Checks.TextBoxCheckNo, CheckNo)
        If Hours IsNot Nothing Then
            Type(Checks.HoursTextBox, Hours)
            Type(Checks.OvertimeHoursTextBox, OvertimeHours)
        End If
        If Gross IsNot Nothing Then Type(Checks.GrossTextBox, Gross)
        Answering(Sub() Checks.btnCalculateCheck.PerformClick())
    End Sub

    <Fact>
    Public Sub AnHourlyCheckIsCalculatedAndRecorded()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", "Hourly", "Weekly", "Single", 1, 12.5D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        NewCheck(Checks, "101", "40", "5")
        ' 40 x 12.50 + 5 x 18.75 = 593.75; less one weekly allowance of 67.31 = 526.44;
        ' 14.70 + 15% of (526.44 - 198) = 63.97.
        Assert.Equal("$593.75", Checks.GrossTextBox.Text)
        Assert.Equal("$63.97", Checks.lblFed2.Text)
        Assert.Equal("$36.81", Checks.lblSS2.Text)
        Assert.Equal("$8.61", Checks.lblMedicare2.Text)
        Assert.Equal("$484.36", Checks.lblNet2.Text)

        Answering(Sub() Checks.btnRecord.PerformClick())
        Dim Stored As DataRow = Query("SELECT * FROM Wages").Rows(0)
        Assert.Equal("111-11-1111", Stored("EmployeeID"))
        Assert.Equal(101D, CDec(Stored("CheckNo")))
        Assert.Equal(CDec(Year(Now)), CDec(Stored("CurYear")))
        Assert.Equal(593.75D, CDec(Stored("Gross")))
        Assert.Equal(36.81D, Math.Round(CDec(Stored("SS")), 2))
        Assert.Equal(484.36D, Math.Round(CDec(Stored("Net")), 2))
        Assert.Equal(1, EzWagez.My.MyProject.Forms.Main.WagesBindingSource.Count)
    End Sub
End Class
