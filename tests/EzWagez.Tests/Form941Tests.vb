''' <summary>
''' Exercises the quarterly Form 941 and the purge on the pay checks screen. OpenForm941 opens
''' PayChecks, picks the first quarter through the duration button's dialog, and builds a Form941
''' whose Text copies that button's text and whose QtrNo is the year followed by the digit 1. Each
''' test seeds checks inside and outside that quarter, then compares the form's labels and the rows
''' left in Forms941 and Wages. The ByRef PayChecks lets the purge test reuse the same window after
''' the form is closed.
''' </summary>
Public Class Form941Tests

    ''' <summary>
    ''' Checks are dated in the current year, so a first-quarter selection covers the ones meant to
    ''' fall in it.
    ''' </summary>
    Private Shared ReadOnly ThisYear As Integer = Year(Now)

    ''' <summary>PayChecks on the first quarter, with the Form 941 its 941 button opens.</summary>
    Private Shared Function OpenForm941(ByRef Checks As PayChecks) As Form941
        ' Opened copies the ByRef parameter because a lambda can't use a ByRef parameter directly.
        Checks = OpenPayChecks()
        Dim Opened As PayChecks = Checks
        Answering(Sub() Opened.ToolStripButtonDuration.PerformClick(), "1st Quarter>OK")
        Dim Form As New Form941 With {.Text = Checks.ToolStripButtonDuration.Text & " " & ThisYear, .QtrNo = ThisYear & 1}
        Answering(Sub() Form.Show())
        Return Form
    End Function

    <Fact>
    Public Sub AQuartersFiguresAdjustmentsAndDepositsAreRecordedThenDeleted()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddEmployee("222-22-2222", "Bob", "Ray", "Active")
        AddCheck("111-11-1111", 1, New Date(ThisYear, 2, 1), 1000D, 100D, 62D, 14.5D)
        AddCheck("222-22-2222", 2, New Date(ThisYear, 3, 1), 2000D, 200D, 124D, 29D)
        AddCheck("222-22-2222", 3, New Date(ThisYear, 4, 1), 5000D, 500D, 310D, 72.5D)
        Dim Checks As PayChecks = Nothing
        Dim Form As Form941 = OpenForm941(Checks)
        Assert.Equal("2", Form.lblEmpCount.Text)
        ' Only the first two checks fall in the first quarter: wages 1000 + 2000 = 3,000.00 and
        ' federal 100 + 200 = 300.00, with the April check left out.
        Assert.Equal("3,000.00", Form.lblWages.Text)
        Assert.Equal("300.00", Form.lblFed.Text)
        ' Each tax is twice the sum of the matching check amounts: (62 + 124) × 2 = 372.00 and
        ' (14.5 + 29) × 2 = 87.00.
        Assert.Equal("372.00", Form.lblSSTax.Text)
        Assert.Equal("3,000.00", Form.lblTaxableMedicare.Text)
        Assert.Equal("87.00", Form.lblMedicareTax.Text)
        ' 300 + 372 + 87 = 759.00.
        Assert.Equal("759.00", Form.lblTaxesBeforeAdj.Text)

        Answering(Sub() Form.btnAdj.PerformClick(), "=100")
        Answering(Sub() Form.btnDeposits.PerformClick(), "=500")
        ' An adjustment of 100 lowers 759 to 659, and deposits of 500 leave 159 due.
        Assert.Equal("659.00", Form.lblTaxesAfterAdj.Text)
        Assert.Equal("159.00", Form.lblDue.Text)
        Answering(Sub() Form.btnRecord.PerformClick())
        Dim Stored As DataRow = Query("SELECT * FROM Forms941").Rows(0)
        ' Quarter is stored as the year followed by the quarter digit, and amounts are stored as
        ' formatted text such as "3,000.00".
        Assert.Equal(ThisYear & "1", Stored("Quarter"))
        Assert.Equal("3,000.00", Stored("Wages"))
        Assert.Equal("159.00", Stored("Due"))
        Form.Close()

        ' Opened again, the quarter's form offers Delete.
        Dim Again As New Form941 With {.QtrNo = ThisYear & 1}
        Answering(Sub() Again.Show())
        ' For a quarter that is already recorded, the record button turns into Delete and the
        ' labels show the stored figures.
        Assert.Equal("Delete", Again.btnRecord.Text)
        Assert.Equal("159.00", Again.lblDue.Text)
        Answering(Sub() Again.btnRecord.PerformClick(), "Yes")
        Assert.Equal(0, Query("SELECT * FROM Forms941").Rows.Count)
    End Sub

    <Fact>
    Public Sub TipsAreTaxedBesideTheWagesNotTakenFromThem()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddCheck("111-11-1111", 1, New Date(ThisYear, 2, 1), 1000D)
        Execute("UPDATE Wages SET Tips = 200")
        Dim Checks As PayChecks = Nothing
        Dim Form As Form941 = OpenForm941(Checks)
        ' Tips of 200 are added to wages of 1,000 for the wages label, while taxable Social
        ' Security stays at 1,000: 124.00 is 12.4% of 1,000 and 24.80 is 12.4% of 200.
        Assert.Equal("1,200.00", Form.lblWages.Text)
        Assert.Equal("1,000.00", Form.lblTaxableSS.Text)
        Assert.Equal("124.00", Form.lblSSTax.Text)
        Assert.Equal("24.80", Form.lblTipsTax.Text)
    End Sub

    <Fact>
    Public Sub PurgeDeletesThePeriodsChecksAndForms941()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddCheck("111-11-1111", 1, New Date(ThisYear, 2, 1), 1000D)
        AddCheck("111-11-1111", 2, New Date(ThisYear, 5, 1), 1000D)
        AddCheck("111-11-1111", 3, New Date(ThisYear - 1, 5, 1), 1000D)
        ' One Form 941 row is seeded for each of this year's first and second quarters and for
        ' last year's second quarter.
        For Each Quarter In {ThisYear & "1", ThisYear & "2", (ThisYear - 1) & "2"}
            Execute("INSERT INTO Forms941 (Quarter, Due) VALUES (@p0, '1.00')", Quarter)
        Next
        Dim Checks As PayChecks = Nothing
        OpenForm941(Checks).Close()
        ' With the first quarter selected, answering No must leave all three checks.
        Answering(Sub() Checks.ToolStripButtonPurge.PerformClick(), "No")
        Assert.Equal(3, Query("SELECT * FROM Wages").Rows.Count)

        Answering(Sub() Checks.ToolStripButtonPurge.PerformClick(), "Yes")
        ' Yes removes only the first quarter's check and Form 941, so the May check and last
        ' year's rows remain.
        Assert.Equal(2, Query("SELECT * FROM Wages").Rows.Count)
        Assert.Equal(2, Query("SELECT * FROM Forms941").Rows.Count)

        ' For the whole year, every check and Form 941 of the year goes.
        Checks.Close()
        ' Shown without a quarter being chosen, PayChecks covers the whole year, as the year-end
        ' date in the confirmation shows.
        Dim YearView As New PayChecks
        Answering(Sub() YearView.Show())
        Dim Shown = Answering(Sub() YearView.ToolStripButtonPurge.PerformClick(), "Yes")
        Assert.Contains("ending on 12/31/" & ThisYear, Shown(0))
        ' Single throws unless exactly one row is left, so only last year's check and Form 941 may
        ' survive.
        Assert.Equal(CStr(ThisYear - 1), Query("SELECT CurYear FROM Wages").Rows.Cast(Of DataRow).Single()(0).ToString)
        Assert.Equal((ThisYear - 1) & "2", Query("SELECT Quarter FROM Forms941").Rows.Cast(Of DataRow).Single()(0))
    End Sub
End Class
