' Handles paycheck entry and quarterly wage reporting on the PayChecks form. EnableCheck puts the
' form into edit mode and saves each editable control's text in its Tag. DisableCheck writes those
' Tags back and cancels the pending Wages edit, so it only restores correctly after EnableCheck
' has run. The Calculate button sends hourly employees through CalculateGrossPay before
' CheckCalculate. FillListViewAll walks each employee's Wages rows through a DataRelation, filling
' a per-check list and a per-employee summary while it accumulates quarter totals in the shared
' curQtrTotals.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    Private Sub EnableCheck()
        Try
            WagesBindingNavigator.Enabled = False
            grpButtons.Enabled = False
            ' Salaried employees get gross as the rate divided across pay periods, and they may
            ' edit it. Every other PayType enters hours, and gross stays read-only until
            ' CalculateGrossPay fills it.
            If EmployeesBindingSource.Current("PayType") = "Salaried" Then
                HoursTextBox.Visible = False
                OvertimeHoursTextBox.Visible = False
                GrossTextBox.ReadOnly = False
                CalculateGross()
                GrossTextBox.Focus()
            Else
                GrossTextBox.ReadOnly = True
                OvertimeHoursTextBox.Visible = True
                HoursTextBox.Visible = True
                HoursTextBox.Focus()
            End If
            ' The Tags hold the values from before editing, which DisableCheck copies back to undo
            ' any changes. They must be taken after CalculateGross, so a salaried employee's Tag
            ' holds the computed gross.
            PayPeriodPicker.Tag = PayPeriodPicker.Text
            CheckDatePicker.Tag = CheckDatePicker.Text
            GrossTextBox.Tag = GrossTextBox.Text
            HoursTextBox.Tag = HoursTextBox.Text
            OvertimeHoursTextBox.Tag = OvertimeHoursTextBox.Text
            lblFed2.Tag = lblFed2.Text
            lblSS2.Tag = lblSS2.Text
            lblMedicare2.Tag = lblMedicare2.Text
            lblNet2.Tag = lblNet2.Text
            ' grpModify is placed exactly over grpView before grpView is hidden, so the edit panel
            ' takes the view panel's place.
            grpModify.Size = grpView.Size
            grpModify.Location = grpView.Location
            grpView.Visible = False
            btnCancel.Text = "Cancel"
            ' Selecting all of the check number lets the user's first keystroke replace it.
            TextBoxCheckNo.SelectionLength = TextBoxCheckNo.TextLength
            TextBoxCheckNo.SelectionStart = 0
            TextBoxCheckNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The variable named yearly holds the pay for one period. For example, Rate 52000 and Weekly
    ''' gives 1000. If PayPeriod matches no case, it stays 0 and gross is shown as 0.
    ''' </summary>
    Private Sub CalculateGross()
        Dim yearly, salary As Double
        Try
            salary = EmployeesBindingSource.Current("Rate")
            Select Case (EmployeesBindingSource.Current("PayPeriod"))
                Case "Weekly"
                    yearly = salary / 52
                Case "Biweekly"
                    yearly = salary / 26
                Case "Semimonthly"
                    yearly = salary / 24
                Case "Monthly"
                    yearly = salary / 12
            End Select
            GrossTextBox.Text = yearly
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reverses EnableCheck: the saved Tag values are restored, the uncommitted change to the
    ''' current Wages row is discarded, and Record is disabled until a new edit starts.
    ''' </summary>
    Private Sub DisableCheck()
        Try
            Status = ""
            grpButtons.Enabled = True
            PayPeriodPicker.Text = PayPeriodPicker.Tag
            CheckDatePicker.Text = CheckDatePicker.Tag
            GrossTextBox.Text = GrossTextBox.Tag
            HoursTextBox.Text = HoursTextBox.Tag
            OvertimeHoursTextBox.Text = OvertimeHoursTextBox.Tag
            lblFed2.Text = lblFed2.Tag
            lblSS2.Text = lblSS2.Tag
            lblMedicare2.Text = lblMedicare2.Tag
            lblNet2.Text = lblNet2.Tag
            WagesBindingNavigator.Enabled = True
            grpView.Visible = True
            WagesBindingSource.CancelEdit()
            btnCancel.Text = "Modify"
            btnRecord.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub grpPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grpModify.Paint, grpView.Paint, grpButtons.Paint
        ' Width and Height are read late-bound from sender. The rectangle is one pixel smaller
        ' than the control so the fill stays inside its bounds.
        Dim r As Rectangle = New Rectangle(0, 0, _
                    sender.Width - 1, sender.Height - 1)
        Try
            ' grpButtons gets a diagonal white-to-GhostWhite gradient, and the other two groups
            ' get a vertical white-to-Lavender one.
            If sender.Equals(grpButtons) Then
                Dim fill As LinearGradientBrush = _
                    New LinearGradientBrush(r, Color.White, _
                    Color.GhostWhite, LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(fill, r)
                fill.Dispose()
            Else
                Dim fill As LinearGradientBrush = _
                    New LinearGradientBrush(r, Color.White, _
                    Color.Lavender, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(fill, r)
                fill.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FillListViewAll()
        Try
            Dim newRow As DataRowView
            Dim lvgp As ListViewGroup
            Dim parentView As DataView
            Dim childView As DataView
            Dim dt, dt2 As DataTable
            Dim dr As DataRelation

            Dim lvit2 As ListViewItem
            Dim lvit As ListViewItem
            Dim SUTAcap As Double
            Dim font1 As Font
            Dim emptotals As QtrTotals

            ' Both lists and the running totals are reset so each call rebuilds the report from
            ' scratch. SSPerc and MedPerc are set at the end instead.
            ListViewAll.Items.Clear()
            ListViewAll.Groups.Clear()
            ListViewSummary.Items.Clear()

            curQtrTotals.Gross = 0
            curQtrTotals.Fed = 0
            curQtrTotals.Medicare = 0
            curQtrTotals.SS = 0
            curQtrTotals.Tips = 0
            curQtrTotals.YearGross = 0
            curQtrTotals.AEIC = 0
            curQtrTotals.NoEmployees = 0
            dt = EzWagezDataSet.Tables("Employees")
            dt2 = EzWagezDataSet.Tables("Wages")
            ' The relation from Employees.SSN to Wages.EmployeeID is added only while the dataset
            ' has no relations, so later calls reuse it.
            If EzWagezDataSet.Relations.Count = 0 Then
                dr = EzWagezDataSet.Relations.Add("EmpWagesRel", dt.Columns("SSN"), _
                dt2.Columns("EmployeeID"))
            End If
            parentView = New DataView(dt, "", "FormattedName", _
                DataViewRowState.CurrentRows)
            font1 = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Pixel)
            ' Every employee gets a group header, even one with no checks in the quarter.
            For Each newRow In parentView
                lvgp = New ListViewGroup()
                With lvgp
                    .Header = newRow("FormattedName")
                End With
                ListViewAll.Groups.Add(lvgp)
                childView = newRow.CreateChildView("EmpWagesRel")
                ' The first pass filters by year only, to total the year's gross for the SUTA cap
                ' test. The view is then refiltered to the quarter, with StartDate inclusive and
                ' EndDate exclusive, using #-delimited dates in the filter expression.
                childView.RowFilter = "CurYear=" & QtrToShow.curYear
                emptotals = New QtrTotals
                Dim drView As DataRowView
                For Each drView In childView
                    emptotals.YearGross += drView("Gross")
                Next
                childView.RowFilter = "CurYear=" & QtrToShow.curYear & " And PayPeriodEnding >= #" & QtrToShow.StartDate & "# And PayPeriodEnding " & _
                    "< #" & QtrToShow.EndDate & "#"
                childView.Sort = "PayPeriodEnding"
                Dim drview2 As DataRowView
                For Each drview2 In childView
                    lvit = New ListViewItem()
                    ' The group just added is the last one, so each check lands under its own
                    ' employee.
                    lvit.Group = ListViewAll.Groups(ListViewAll.Groups.Count - 1)
                    lvit.Text = drview2("CheckNo")
                    lvit.SubItems.Add(Format(drview2("PayPeriodEnding"), "MM/dd/yy"), Color.DarkBlue, Color.LightPink, font1)
                    lvit.SubItems.Add(Format(drview2("CheckDate"), "MM/dd/yy"), Color.DarkBlue, Color.LightPink, font1)
                    lvit.SubItems.Add(FormatCurrency(drview2("Gross")), Color.DarkBlue, Color.LightPink, font1)
                    lvit.SubItems.Add(FormatCurrency(drview2("Tips")), Color.DarkBlue, Color.LightPink, font1)
                    lvit.SubItems.Add(FormatCurrency(drview2("Net")), Color.DarkBlue, Color.LightPink, font1)
                    'add this child row to the listview
                    ListViewAll.Items.Add(lvit)

                    emptotals.Gross += drview2("Gross")
                    emptotals.Tips += drview2("Tips")
                    emptotals.Fed += drview2("Fed")
                    emptotals.Medicare += drview2("Medicare")
                    emptotals.SS += drview2("SS")
                    ' A null AEIC counts as 0, so missing values do not break the sum.
                    emptotals.AEIC += IIf(drview2("AEIC") Is System.DBNull.Value, 0, drview2("AEIC"))
                Next
                ' Only employees with quarter gross or tips are counted and listed in the summary.
                If emptotals.Gross > 0 Or emptotals.Tips > 0 Then
                    curQtrTotals.NoEmployees += 1
                    ' If the year's gross minus this quarter's wages and tips is still above the
                    ' cap, the whole quarter counts as excess. For example, cap 7000, YearGross
                    ' 20000 and quarter 5000 gives 15000 > 7000, so 5000 is added. Otherwise the
                    ' quarter crosses the cap, and only the year's gross above it is excess.
                    If emptotals.YearGross > AllowanceBindingSource.Current("SutaCAp") Then
                        If emptotals.YearGross - (emptotals.Gross + emptotals.Tips) > _
                                        AllowanceBindingSource.Current("SutaCAp") Then
                            SUTAcap += (emptotals.Gross + emptotals.Tips)
                        Else
                            ' For example, cap 7000, YearGross 10000 and quarter 5000 gives 5000,
                            ' which is not above the cap, so 3000 is added.
                            SUTAcap += emptotals.YearGross - AllowanceBindingSource.Current("SutaCAp")
                        End If
                    End If
                    curQtrTotals.Gross += emptotals.Gross
                    curQtrTotals.Tips += emptotals.Tips
                    curQtrTotals.Fed += emptotals.Fed
                    curQtrTotals.Medicare += emptotals.Medicare
                    curQtrTotals.SS += emptotals.SS
                    curQtrTotals.AEIC += emptotals.AEIC
                    lvit2 = New ListViewItem()
                    lvit2.Text = newRow("SSN")
                    lvit2.SubItems.Add(newRow("LastName"))
                    ' A blank middle initial becomes a single space.
                    lvit2.SubItems.Add(IIf(newRow("MI") = "", " ", newRow("MI")))
                    lvit2.SubItems.Add(newRow("FirstName"))
                    lvit2.SubItems.Add(FormatCurrency(emptotals.Gross))
                    ListViewSummary.Items.Add(lvit2)
                End If
            Next
            lblGrossWages.Text = FormatCurrency(curQtrTotals.Gross)
            lblInExcessOfSutaCap.Text = FormatCurrency(SUTAcap)
            ' The two currency strings are converted back to numbers implicitly before
            ' subtracting. For example, $20,000.00 minus $3,000.00 shows $17,000.00.
            lblTaxableWages.Text = FormatCurrency(lblGrossWages.Text - lblInExcessOfSutaCap.Text)
            ' Rates come from the first Allowance row, doubled and turned into a fraction. For
            ' example, 6.2 becomes 0.124.
            curQtrTotals.SSPerc = (AllowanceBindingSource.Item(0)("SS") * 2) / 100
            curQtrTotals.MedPerc = (AllowanceBindingSource.Item(0)("Medicare") * 2) / 100
            dt.Dispose()
            dt2.Dispose()
            parentView.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hourly employees have gross recomputed from their hours. For everyone else the gross already
    ''' in the box is used, and CheckCalculate then runs for all.
    ''' </summary>
    Private Sub btnCalculateCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateCheck.Click
        Try
            If EmployeesBindingSource.Current("PayType") = "Hourly" Then
                CalculateGrossPay()
            End If

            CheckCalculate()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CalculateGrossPay()
        Dim OvertimeHours, Hours As Double
        Try
            ' Blank hours become 0. Overtime is used only when it is numeric, otherwise it is 0.
            ' For example, 40 hours at 15 plus 5 overtime hours at 22.5 gives 712.5. Non-numeric
            ' regular hours fail the conversion and show a message.
            If Trim(HoursTextBox.Text) = "" Then
                HoursTextBox.Text = 0
            End If
            Hours = HoursTextBox.Text
            If IsNumeric(OvertimeHoursTextBox.Text) Then OvertimeHours = OvertimeHoursTextBox.Text
            GrossTextBox.Text = (Hours * EmployeesBindingSource.Current("Rate")) + _
                (OvertimeHours * EmployeesBindingSource.Current("OvertimeRate"))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' EndEdit commits the current row's pending changes so the adapter's Update sees them.
            WagesBindingSource.EndEdit()
            WagesTableAdapter.Update(Me.EzWagezDataSet.Wages)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
