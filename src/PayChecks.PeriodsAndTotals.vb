' Partial form class that works out and shows payroll totals for a chosen year or quarter, for the
' selected employee and for the whole company. The current period lives in QtrToShow, which holds
' the year, the start date, the exclusive end date, the quarter number and a title. SetQuarter
' fills that period from the toolbar choices, and SetWagesBindingSourceFilter then narrows the
' wages list to the current employee and that period. SumEmpTotals swaps in a company-wide filter
' for the same period, sums it, puts the employee filter back and sums again. Changing the year,
' the duration or the employee, or deleting a check, re-runs this chain in the order period,
' filter, totals, list refresh.
Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Company totals come from every employee's rows in the period. Employee totals come from
    ''' whatever filter was active on entry, so SetWagesBindingSourceFilter must run first for these
    ''' to be one employee's figures. Any null field counts as zero in both sums.
    ''' </summary>
    Private Sub SumEmpTotals()
        Try
            Dim i, j As Integer
            Dim CoFed, CoGross, Cossn, CoAEIC, CoMedicare, CoHours, CoOvertimeHours As Double
            Dim YTDHours, YTDOvertimeHours, YTDGross, YTDFed, YTDSS, YTDAEIC, YTDMedicare As Double
            Dim YTDNet As Double
            ' The filter is saved so the employee filter can be put back after the company pass.
            ' Without this, the employee totals would cover every employee.
            Dim TempFilter As String = WagesBindingSource.Filter
            SetFilter(WagesBindingSource, "CurYear=" & QtrToShow.curYear & " And PayPeriodEnding >= #" & QtrToShow.StartDate & "# And PayPeriodEnding < #" & QtrToShow.EndDate & "#")
            'Compute Company Totals
            For i = 0 To WagesBindingSource.Count - 1
                CoHours += IIf(WagesBindingSource(i)("Hours") Is DBNull.Value, 0, WagesBindingSource(i)("Hours"))
                CoOvertimeHours += IIf(WagesBindingSource(i)("OvertimeHours") Is DBNull.Value, 0, WagesBindingSource(i)("OvertimeHours"))
                CoGross += IIf(WagesBindingSource(i)("Gross") Is DBNull.Value, 0, WagesBindingSource(i)("Gross"))
                CoFed += IIf(WagesBindingSource(i)("Fed") Is DBNull.Value, 0, WagesBindingSource(i)("Fed"))
                Cossn += IIf(WagesBindingSource(i)("SS") Is DBNull.Value, 0, WagesBindingSource(i)("SS"))
                CoAEIC += IIf(WagesBindingSource(i)("AEIC") Is DBNull.Value, 0, WagesBindingSource(i)("AEIC"))
                CoMedicare += IIf(WagesBindingSource(i)("Medicare") Is DBNull.Value, 0, WagesBindingSource(i)("Medicare"))
            Next
            ' Only the company Social Security and Medicare figures are doubled. For example,
            ' 62.00 withheld across all rows is shown as 124.00, while the employee labels show
            ' the amount as withheld.
            Cossn = Cossn * 2
            CoMedicare = CoMedicare * 2
            SetFilter(WagesBindingSource, TempFilter)
            'Now Get Employee totals
            For j = 0 To WagesBindingSource.Count - 1

                YTDHours += IIf(WagesBindingSource(j)("Hours") Is DBNull.Value, 0, WagesBindingSource(j)("Hours"))
                YTDOvertimeHours += IIf(WagesBindingSource(j)("OvertimeHours") Is DBNull.Value, 0, WagesBindingSource(j)("OvertimeHours"))
                YTDGross += IIf(WagesBindingSource(j)("Gross") Is DBNull.Value, 0, WagesBindingSource(j)("Gross"))
                YTDFed += IIf(WagesBindingSource(j)("Fed") Is DBNull.Value, 0, WagesBindingSource(j)("Fed"))
                YTDSS += IIf(WagesBindingSource(j)("SS") Is DBNull.Value, 0, WagesBindingSource(j)("SS"))
                YTDAEIC += IIf(WagesBindingSource(j)("AEIC") Is DBNull.Value, 0, WagesBindingSource(j)("AEIC"))
                YTDMedicare += IIf(WagesBindingSource(j)("Medicare") Is DBNull.Value, 0, WagesBindingSource(j)("Medicare"))

            Next
            ' AEIC is neither added nor subtracted. For example, gross 1000, federal 100, Social
            ' Security 62 and Medicare 14.50 give a net of 823.50.
            YTDNet = YTDGross - YTDFed - YTDSS - YTDMedicare
            'Display Employee Totals
            lblYTDHours.Text = YTDHours
            lblYTDOvertimeHours.Text = YTDOvertimeHours
            lblYTDGross.Text = FormatCurrency(YTDGross)
            lblYTDFed.Text = FormatCurrency(YTDFed)
            lblYTDSS.Text = FormatCurrency(YTDSS)
            lblYTDMedicare.Text = FormatCurrency(YTDMedicare)
            lblYTDNet.Text = FormatCurrency(YTDNet)
            lblYTDAEIC.Text = FormatCurrency(YTDAEIC)
            'display Company total
            lblCoHours.Text = CoHours
            lblCoOvertimeHours.Text = CoOvertimeHours
            lblCoGross.Text = FormatCurrency(CoGross)
            lblCoFed.Text = FormatCurrency(CoFed)
            lblCoSS.Text = FormatCurrency(Cossn)
            lblcoAEIC.Text = FormatCurrency(CoAEIC)
            lblCoMedicare.Text = FormatCurrency(CoMedicare)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing when no employee is current, and it does not reset the wages filter itself, so
    ''' callers set the filter first.
    ''' </summary>
    Private Sub RefreshAllItems()
        Try
            If EmployeesBindingSource.Current IsNot Nothing Then

                lblEmplName2.Text = EmployeesBindingSource.Current("FormattedName")

                SumEmpTotals()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The dialog gets the current year text through Tag, and only a positive SelectedYear is
    ''' applied. The year is stored before SetQuarter runs because that routine reads both curYear
    ''' and the button text, and the period must be set before the filter and totals use its dates.
    ''' </summary>
    Private Sub SelectaYear()
        Dim SelectYear As New DialogYears()
        Try
            SelectYear.Tag = ToolStripButtonYear.Text
            SelectYear.ShowDialog()

            If SelectYear.SelectedYear > 0 Then
                ToolStripButtonYear.Text = SelectYear.SelectedYear
                QtrToShow.curYear = SelectYear.SelectedYear
                ' Re-applies the current duration so the start and end dates move to the newly
                ' chosen year.
                SetQuarter(ToolStripButtonDuration.Text)
                SetWagesBindingSourceFilter()
                RefreshAllItems()
                FillListViewAll()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonYear.Click
        SelectaYear()
    End Sub

    Private Sub ToolStripButtonDuration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDuration.Click
        Dim SelectQtr As New DialogDuration
        Try
            ' Tag 0 stands for the whole year; otherwise the dialog gets the current quarter
            ' number.
            If ToolStripButtonDuration.Text = "Year" Then
                SelectQtr.Tag = 0
            Else
                SelectQtr.Tag = QtrToShow.QtrNo
            End If
            SelectQtr.ShowDialog(Me)
            If SelectQtr.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The period is set before the filter, because the filter string reads StartDate
                ' and EndDate.
                SetQuarter(SelectQtr.QtrSelected)
                ToolStripButtonDuration.Text = SelectQtr.QtrSelected
                SetWagesBindingSourceFilter()
                SumEmpTotals()
                FillListViewAll()
            End If
            ' The 941 button is shown only for a quarter, and this check also runs when the dialog
            ' was cancelled.
            ToolStripButton941.Visible = Not ToolStripButtonDuration.Text = "Year"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SelectQtr.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' The end date is always exclusive. For example, "3rd Quarter" spans 07/01 up to but not
    ''' including 10/01. An unrecognised string leaves the dates and QtrNo unchanged but still
    ''' rewrites the title and tab text.
    ''' </summary>
    Private Sub SetQuarter(ByVal Quarter As String)
        Try
            Select Case Quarter
                Case "Year"
                    ' "Year" runs from 1 January to 1 January of the next year. QtrNo is then
                    ' taken from today's month, not from the chosen year, and Quarter is renamed
                    ' to that quarter. So with a May clock the title reads "2nd Quarter" even
                    ' though a full year is filtered.
                    QtrToShow.StartDate = CDate("01/01/" & QtrToShow.curYear)
                    QtrToShow.EndDate = DateAdd(DateInterval.Year, 1, QtrToShow.StartDate)
                    Select Case Month(Now)
                        Case 1, 2, 3
                            QtrToShow.QtrNo = 1
                            Quarter = "1st Quarter"
                        Case 4, 5, 6
                            QtrToShow.QtrNo = 2
                            Quarter = "2nd Quarter"
                        Case 7, 8, 9
                            QtrToShow.QtrNo = 3
                            Quarter = "3rd Quarter"
                        Case Else
                            QtrToShow.QtrNo = 4
                            Quarter = "4th Quarter"
                    End Select
                Case "4th Quarter"
                    ' The quarter cases build dates from the button text, while "Year" uses
                    ' curYear; SelectaYear keeps the two equal.
                    QtrToShow.StartDate = CDate("10/01/" & ToolStripButtonYear.Text)
                    QtrToShow.EndDate = DateAdd(DateInterval.Month, 3, QtrToShow.StartDate)
                    QtrToShow.QtrNo = 4
                Case "3rd Quarter"
                    QtrToShow.StartDate = CDate("07/01/" & ToolStripButtonYear.Text)
                    QtrToShow.EndDate = DateAdd(DateInterval.Month, 3, QtrToShow.StartDate)
                    QtrToShow.QtrNo = 3
                Case "2nd Quarter"
                    QtrToShow.StartDate = CDate("04/01/" & ToolStripButtonYear.Text)
                    QtrToShow.EndDate = DateAdd(DateInterval.Month, 3, QtrToShow.StartDate)
                    QtrToShow.QtrNo = 2
                Case "1st Quarter"
                    QtrToShow.StartDate = CDate("01/01/" & ToolStripButtonYear.Text)
                    QtrToShow.EndDate = DateAdd(DateInterval.Month, 3, QtrToShow.StartDate)
                    QtrToShow.QtrNo = 1
            End Select
            ' The title later becomes the 941 form's caption.
            QtrToShow.Title = Quarter & " " & ToolStripButtonYear.Text

            TabSUTA.Text = "State Unemployment Wages " & Quarter & ", " & QtrToShow.curYear
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rows match when EmployeeID equals the current employee's SSN and PayPeriodEnding falls in
    ''' the half-open period. If no employee is current, the lookup throws and the message box
    ''' reports it.
    ''' </summary>
    Private Sub SetWagesBindingSourceFilter()
        Try
            SetFilter(WagesBindingSource, "EmployeeID='" & EmployeesBindingSource.Current("SSN") & "'  And CurYear=" & QtrToShow.curYear & " And PayPeriodEnding >= #" & QtrToShow.StartDate & "# And PayPeriodEnding < #" & QtrToShow.EndDate & "#")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EmployeesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.CurrentChanged
        Try
            ' An empty year text means no period has been chosen yet, so filtering is skipped.
            If EmployeesBindingSource.Current IsNot Nothing And ToolStripButtonYear.Text <> "" Then
                SetWagesBindingSourceFilter()
                RefreshAllItems()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonYear.TextChanged, ToolStripButtonDuration.TextChanged
        Try
            ' Fires when either button changes, so the label always pairs the duration with the
            ' year.
            Me.lblEmpTotals.Text = ToolStripButtonDuration.Text & " " & ToolStripButtonYear.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            ' The confirmation shows the current check's net pay and the employee's name before
            ' anything is removed.
            If Me.Validate() And WagesBindingSource IsNot Nothing And WagesBindingSource.Count > 0 Then
                If MsgBox("Do you want to delete this " & FormatCurrency(WagesBindingSource.Current("Net")) & vbCrLf & " check for " & EmployeesBindingSource.Current("FormattedName") & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Please Confirm") = vbYes Then
                    ' The row is removed, the edit is committed, and the change is written to the
                    ' database. Main's copy of the wages table is then reloaded so its grid no
                    ' longer shows the check, and the totals and list are rebuilt from what
                    ' remains.
                    WagesBindingSource.RemoveCurrent()
                    WagesBindingSource.EndEdit()
                    Me.WagesTableAdapter.Update(Me.EzWagezDataSet.Wages)
                    Main.WagesTableAdapter.Fill(Main.EzWagezDataSet.Wages)
                    Main.WagesDataGridView.Refresh()
                    SumEmpTotals()
                    FillListViewAll()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Try
            ' The new row starts with both its check date and its pay period ending set to today.
            ' Status and EnableCheck then put the form into editing for that row.
            AddCurrentRow(WagesBindingSource, Sub(NewCheck)
                                                  NewCheck("CheckDate") = Today
                                                  NewCheck("PayPeriodEnding") = Today
                                              End Sub)
            Status = "Creating a New"
            EnableCheck()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton941_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton941.Click
        Try
            Dim I941 As New Form941
            With I941
                .Text = QtrToShow.Title
                ' QtrNo is the year text followed by the quarter digit, so quarter 3 gives a
                ' string ending in 3 after the four year digits.
                .QtrNo = QtrToShow.curYear & QtrToShow.QtrNo
            End With
            I941.ShowDialog()
            ' The form is disposed once its modal display returns.
            I941.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClose.Click
        Me.Close()
    End Sub
End Class
