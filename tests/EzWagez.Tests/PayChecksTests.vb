''' <summary>
''' Exercises the PayChecks form from start to finish on a fresh copy of the database. Each test
''' seeds employees and checks through AddEmployee and AddCheck, then opens the form on one employee
''' with OpenPayChecks. Buttons are pressed inside Answering, which fails the test on any modal
''' window that has no answer given. Results are read two ways: from the form's currency-formatted
''' labels and boxes, and straight from the Wages table with Query. ThisYear is read once, so that
''' every test of the class dates its checks in the same year.
''' </summary>
Public Class PayChecksTests

    <Fact>
    Public Sub AnHourlyCheckIsCalculatedAndRecorded()
        FreshStart()
        ' AddEmployee sets the overtime rate to 1.5 times the rate, so 12.50 gives the 18.75 used
        ' below.
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", "Hourly", "Weekly", "Single", 1, 12.5D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        ' Check 101 has 40 regular hours and 5 overtime hours.
        NewCheck(Checks, "101", "40", "5")
        ' 40 x 12.50 + 5 x 18.75 = 593.75; less one weekly allowance of 67.31 = 526.44;
        ' 14.70 + 15% of (526.44 - 198) = 63.97.
        Assert.Equal("$593.75", Checks.GrossTextBox.Text)
        Assert.Equal("$63.97", Checks.lblFed2.Text)
        ' Social Security is 6.2% of 593.75 = 36.81, Medicare is 1.45% = 8.61 (8.609 rounded), and
        ' net is 593.75 - 63.97 - 36.81 - 8.61.
        Assert.Equal("$36.81", Checks.lblSS2.Text)
        Assert.Equal("$8.61", Checks.lblMedicare2.Text)
        Assert.Equal("$484.36", Checks.lblNet2.Text)

        ' No answers are given, so Record must finish without raising any message box.
        Answering(Sub() Checks.btnRecord.PerformClick())
        ' The fresh database holds no wages, so the first row is the check just recorded.
        Dim Stored As DataRow = Query("SELECT * FROM Wages").Rows(0)
        Assert.Equal("111-11-1111", Stored("EmployeeID"))
        Assert.Equal(101D, CDec(Stored("CheckNo")))
        Assert.Equal(CDec(Year(Now)), CDec(Stored("CurYear")))
        Assert.Equal(593.75D, CDec(Stored("Gross")))
        ' SS and Net are rounded before comparing, so the test holds whether the column keeps the
        ' rounded figure or more places.
        Assert.Equal(36.81D, Math.Round(CDec(Stored("SS")), 2))
        Assert.Equal(484.36D, Math.Round(CDec(Stored("Net")), 2))
        ' Recording also reaches the main screen's wages binding, which now holds the one check.
        Assert.Equal(1, EzWagez.My.MyProject.Forms.Main.WagesBindingSource.Count)
    End Sub

    Private Shared ReadOnly ThisYear As Integer = Year(Now)

    Private Shared Function Tip(ByVal Checks As PayChecks) As ToolTip
        ' ToolTip1 is not public, so it is read by reflection, and the Object that GetValue
        ' returns is converted to ToolTip on return.
        Return GetType(PayChecks).GetProperty("ToolTip1", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Checks)
    End Function

    <Fact>
    Public Sub PaychecksWithNoEmployeeShowsItsTip()
        FreshStart()
        Dim Screen As Main = EzWagez.My.MyProject.Forms.Main
        Answering(Sub() Screen.Show())
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' With no employee in the database, the host's Paychecks button shows a tip on the main
        ' screen instead of opening the form.
        Answering(Sub() Host.ToolStripButtonPaychecks.PerformClick())
        Assert.Equal("You Must Add an Employee", Screen.ToolTip1.ToolTipTitle)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is PayChecks)
    End Sub

    <Fact>
    Public Sub AMarriedMonthlySalariedCheckIsWithheldFromItsTable()
        FreshStart()
        ' This employee is salaried at 48,000 a year, paid monthly, and married with two
        ' allowances.
        AddEmployee("222-22-2222", "Bob", "Ray", "Active", "Salaried", "Monthly", "Married", 2, 48000D)
        Dim Checks As PayChecks = OpenPayChecks("222-22-2222")
        ' No hours are typed for a salaried check, because its gross comes from the rate alone.
        NewCheck(Checks, "201")
        ' 48,000 / 12 = 4,000; less two monthly allowances of 291.67 = 3,416.66;
        ' 129.60 + 15% of (3,416.66 - 1,963) = 347.65.
        Assert.Equal("$4,000.00", Checks.GrossTextBox.Text)
        Assert.Equal("$347.65", Checks.lblFed2.Text)
        ' 6.2% of 4,000 is 248.00 and 1.45% is 58.00, so net is 4,000 - 347.65 - 248 - 58 =
        ' 3,346.35.
        Assert.Equal("$248.00", Checks.lblSS2.Text)
        Assert.Equal("$58.00", Checks.lblMedicare2.Text)
        Assert.Equal("$3,346.35", Checks.lblNet2.Text)
    End Sub

    <Fact>
    Public Sub SocialSecurityStopsAtTheCapWithinACheck()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", "Hourly", "Weekly", "Single", 0, 12.5D)
        ' Two earlier checks this year bring prior Social Security wages to 60,000 + 41,800 =
        ' 101,800.
        AddCheck("111-11-1111", 1, New Date(ThisYear, 1, 4), 60000D)
        AddCheck("111-11-1111", 2, New Date(ThisYear, 1, 11), 41800D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        ' 40 hours at 12.50 give the 500 gross used below.
        NewCheck(Checks, "3", "40")
        ' Earlier pay 101,800 leaves 200 of this 500 under the 102,000 cap: 6.2% of 200.
        Assert.Equal("$12.40", Checks.lblSS2.Text)
        ' Medicare is not capped here: it is 1.45% of the full 500.
        Assert.Equal("$7.25", Checks.lblMedicare2.Text)
        ' Cancel drops the calculated check so that New can start another.
        Answering(Sub() Checks.btnCancel.PerformClick())
        ' A zero gross has nothing to calculate.
        Answering(Sub() Checks.NewToolStripButton.PerformClick())
        Type(Checks.HoursTextBox, "0")
        ' The single OK answers the message box, and Shown(0) holds its text.
        Dim Shown = Answering(Sub() Checks.btnCalculateCheck.PerformClick(), "OK")
        Assert.Contains("Nothing to Calculate", Shown(0))
        ' A refused calculation leaves Record disabled.
        Assert.False(Checks.btnRecord.Enabled)
    End Sub

    <Fact>
    Public Sub AdvanceEICFollowsItsThreeTiers()
        FreshStart()
        ' Advance EIC is on at a rate of 10, so the pay in each tier is the hours times 10.
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", "Hourly", "Weekly", "Single", 0, 10D, AEIC:=True)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        ' Weekly single: 20.4% up to 165, then 33.65, then less 9.588% of the pay over 303.
        For Each Tier In {({"10", "$20.40"}), ({"20", "$33.65"}), ({"40", "$24.35"})}
            ' Each check is cancelled and never recorded, so number 5 can be reused every time.
            NewCheck(Checks, "5", Tier(0))
            Assert.Equal(Tier(1), Checks.AEICTextBox.Text)
            Answering(Sub() Checks.btnCancel.PerformClick())
        Next
    End Sub

    <Fact>
    Public Sub RecordNeedsANumberThatNoOtherCheckHas()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", "Hourly", "Weekly", "Single", 0, 12.5D)
        ' Check 7 already exists, so typing 7 later must be refused.
        AddCheck("111-11-1111", 7, New Date(ThisYear, 2, 1), 300D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        NewCheck(Checks, "", "40")
        ' An empty number shows a tip rather than a message box, so nothing needs answering.
        Answering(Sub() Checks.btnRecord.PerformClick())
        Assert.Equal("Check No is Required", Tip(Checks).ToolTipTitle)
        Type(Checks.TextBoxCheckNo, "7")
        Answering(Sub() Checks.btnRecord.PerformClick())
        Assert.Equal("Duplicate Check Number", Tip(Checks).ToolTipTitle)
        ' The duplicate was not stored; only the seeded check is there.
        Assert.Equal(1, Query("SELECT * FROM Wages").Rows.Count)
        Type(Checks.TextBoxCheckNo, "8")
        Answering(Sub() Checks.btnRecord.PerformClick())
        Assert.Equal(2, Query("SELECT * FROM Wages").Rows.Count)
    End Sub

    <Fact>
    Public Sub ACheckIsDeletedAfterItsConfirmation()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddCheck("111-11-1111", 7, New Date(ThisYear, 2, 1), 300D)
        AddCheck("111-11-1111", 8, New Date(ThisYear, 2, 8), 300D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        Answering(Sub() Checks.BindingNavigatorDeleteItem.PerformClick(), "No")
        Assert.Equal(2, Query("SELECT * FROM Wages").Rows.Count)
        Dim Shown = Answering(Sub() Checks.BindingNavigatorDeleteItem.PerformClick(), "Yes")
        ' The prompt uses FormattedName, which AddEmployee builds with two spaces between the
        ' names.
        Assert.Contains("check for Ann  Lee?", Shown(0))
        Assert.Equal(1, Query("SELECT * FROM Wages").Rows.Count)
        ' The main screen's wages binding loses the deleted check too, leaving one.
        Assert.Equal(1, EzWagez.My.MyProject.Forms.Main.WagesBindingSource.Count)
    End Sub

    <Fact>
    Public Sub TotalsForTheYearAndAQuarter()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddEmployee("222-22-2222", "Bob", "Ray", "Active")
        AddCheck("111-11-1111", 1, New Date(ThisYear, 2, 1), 1000D, 100D, 62D, 14.5D)
        AddCheck("111-11-1111", 2, New Date(ThisYear, 5, 1), 500D, 50D, 31D, 7.25D)
        AddCheck("222-22-2222", 3, New Date(ThisYear, 2, 1), 2000D, 200D, 124D, 29D)
        ' Bob's 700 check is dated last year, which keeps it out of this year's totals.
        AddCheck("222-22-2222", 4, New Date(ThisYear - 1, 2, 1), 700D, 70D, 43.4D, 10.15D)
        AddEmployee("333-33-3333", "Cy", "Orr", "Active")
        AddCheck("333-33-3333", 5, New Date(ThisYear, 3, 1), 7500D)
        AddEmployee("444-44-4444", "Dee", "Fox", "Active")
        AddCheck("444-44-4444", 6, New Date(ThisYear - 1, 5, 1), 5000D)
        AddCheck("444-44-4444", 7, New Date(ThisYear - 1, 8, 1), 5000D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        Assert.Equal("$1,500.00", Checks.lblYTDGross.Text)
        ' Ann's nets are 1,000 - 176.50 = 823.50 and 500 - 88.25 = 411.75, which sum to 1,235.25.
        Assert.Equal("$1,235.25", Checks.lblYTDNet.Text)
        ' Company gross for this year is 1,000 + 500 + 2,000 + 7,500 = 11,000, since Dee's checks
        ' are last year's.
        Assert.Equal("$11,000.00", Checks.lblCoGross.Text)
        ' 434.00 is twice this year's withheld Social Security (62 + 31 + 124 = 217), and 101.50
        ' is twice the Medicare (14.50 + 7.25 + 29 = 50.75).
        Assert.Equal("$434.00", Checks.lblCoSS.Text)
        Assert.Equal("$101.50", Checks.lblCoMedicare.Text)
        ' Only Cy's pay passes the 7,000 state unemployment cap, by 500.
        Assert.Equal("$500.00", Checks.lblInExcessOfSutaCap.Text)
        ' Taxable wages are the 11,000 less the 500 excess.
        Assert.Equal("$10,500.00", Checks.lblTaxableWages.Text)
        Assert.Equal(4, Checks.ListViewAll.Groups.Count)
        ' The four items are this year's checks: two for Ann, one for Bob and one for Cy.
        Assert.Equal(4, Checks.ListViewAll.Items.Count)

        ' "1st Quarter>" selects that choice before OK is pressed.
        Answering(Sub() Checks.ToolStripButtonDuration.PerformClick(), "1st Quarter>OK")
        Assert.Equal("1st Quarter", Checks.ToolStripButtonDuration.Text)
        ' OK on the dialog as it opens keeps the quarter shown.
        Answering(Sub() Checks.ToolStripButtonDuration.PerformClick(), "OK")
        Assert.Equal("1st Quarter", Checks.ToolStripButtonDuration.Text)
        Assert.Equal("$1,000.00", Checks.lblYTDGross.Text)
        ' The first quarter keeps 1,000 + 2,000 + 7,500 = 10,500, and Ann's May 500 drops out.
        Assert.Equal("$10,500.00", Checks.lblCoGross.Text)
        Assert.True(Checks.ToolStripButton941.Visible)

        ' The year dialog is answered by picking last year and then pressing OK.
        Dim Shown = Answering(Sub() Checks.ToolStripButtonYear.PerformClick(), (ThisYear - 1) & ">OK")
        Assert.Equal(CStr(ThisYear - 1), Checks.ToolStripButtonYear.Text)
        ' Only Bob's February 700 counts, because the 1st Quarter stays selected across the year
        ' change and leaves out Dee's May and August checks.
        Assert.Equal("$700.00", Checks.lblCoGross.Text)
        ' Dee's third quarter takes her from 5,000 to 10,000: only the 3,000 above the cap is excess.
        Answering(Sub() Checks.ToolStripButtonDuration.PerformClick(), "3rd Quarter>OK")
        Assert.Equal("$3,000.00", Checks.lblInExcessOfSutaCap.Text)
        ' Dee's 5,000 in the third quarter, less the 3,000 excess, leaves 2,000 taxable.
        Assert.Equal("$2,000.00", Checks.lblTaxableWages.Text)
    End Sub
End Class
