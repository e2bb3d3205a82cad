' Records and purges employee paychecks stored in the Wages table, and the Form 941 rows of a
' quarter or year, through table adapters on EzWagezDataSet. On load it fills the lookup tables,
' copies the employee filter and selection from Main, and sets QtrToShow to the current year
' before filtering the wages. QtrToShow is shared state: EndDate is the exclusive end of the
' period, and Purge reads it together with ToolStripButtonDuration to choose which rows to delete.
' After any save, Main's Wages table is refilled so that both forms show the same data.
Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    Public Sub Purge()
        Try
            If MsgBox("Do you want to purge all wage data, including Forms 941" + vbCrLf + "for the period starting on " + CStr(QtrToShow.StartDate) + " and ending on " + CStr(DateAdd(DateInterval.Day, -1, QtrToShow.EndDate)) + "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Please Confirm this Irreversible Operation") = MsgBoxResult.No Then Exit Sub
            ' Only rows exposed through WagesBindingSource, after its filter, are deleted.
            ' Each removal shrinks Count, so the loop ends once none remain. The first row goes
            ' each time: Mono leaves the current position past the end after a removal.
            While WagesBindingSource.Count > 0
                WagesBindingSource.RemoveAt(0)
            End While
            ' The table is filled again so that the Form 941 walk below sees the current database
            ' rows.
            Forms941TableAdapter.Fill(EzWagezDataSet.Forms941)
            Dim i As Integer
            ' In Year view every Form 941 row of that year is removed.
            If ToolStripButtonDuration.Text = "Year" Then
                Forms941BindingSource.MoveFirst()
                ' The bound Count is read once, so the loop runs once per row. RemoveCurrent
                ' leaves the position on the next row, so only rows that are kept need MoveNext.
                ' Each row is visited once, and the first four characters of Quarter are compared
                ' with the year.
                For i = 0 To Forms941BindingSource.Count - 1
                    If CDbl(Strings.Left(Forms941BindingSource.Current("Quarter"), 4)) = QtrToShow.curYear Then
                        Forms941BindingSource.RemoveCurrent()
                    Else
                        Forms941BindingSource.MoveNext()
                    End If
                Next
            Else
                With Forms941BindingSource
                    .MoveFirst()
                    For i = 0 To .Count - 1
                        ' Quarter view also needs the last character of Quarter to equal QtrNo.
                        ' With curYear 2023 and QtrNo 2, only a Quarter that starts with "2023"
                        ' and ends with "2" is removed.
                        If (CDbl(Strings.Left(.Current("Quarter"), 4)) = QtrToShow.curYear) And (CDbl(Strings.Right(.Current("Quarter"), 1)) = QtrToShow.QtrNo) Then
                            .RemoveCurrent()
                        Else
                            .MoveNext()
                        End If
                    Next
                End With
            End If

            ' Pending edits are committed and both tables are saved before Main refills, so Main
            ' no longer lists the deleted wages.
            Validate()
            WagesBindingSource.EndEdit()
            Me.WagesTableAdapter.Update(Me.EzWagezDataSet.Wages)
            Forms941BindingSource.EndEdit()
            Forms941TableAdapter.Update(Me.EzWagezDataSet.Forms941)
            Main.WagesTableAdapter.Fill(Main.EzWagezDataSet.Wages)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PayChecks_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Colours on the parent toolbar mark this form as the active one, and Deactivate swaps
        ' them back.
        EzPayroll.ToolStripButtonPaychecks.ForeColor = Color.LightCyan
        EzPayroll.ToolStripButtonMain.ForeColor = Color.Navy
    End Sub

    Private Sub PayChecks_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        EzPayroll.ToolStripButtonPaychecks.ForeColor = Color.Navy
        EzPayroll.ToolStripButtonMain.ForeColor = Color.LightCyan
    End Sub

    Private Sub PayChecks_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            WagesBindingSource.Dispose()

            EmployeesBindingSource.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PayChecks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AEICTableAdapter.Fill(Me.EzWagezDataSet.AEIC)
            Me.EmployeesTableAdapter.Fill(Me.EzWagezDataSet.Employees)
            ' The employee list uses the same filter as Main's list.
            SetFilter(EmployeesBindingSource, Main.EmployeesBindingSource.Filter)

            lstBoxEmployees.Font = Main.EmployeesDataGridView.DefaultCellStyle.Font
            If Main.EmployeesDataGridView.Tag = "Former" Then NewToolStripButton.Enabled = False
            Me.AllowanceTableAdapter.Fill(Me.EzWagezDataSet.Allowance)

            ToolStripButtonYear.Text = Year(Now)
            ' This assignment decides the final state: New is enabled only when Main's grid Tag is
            ' "Current", whatever the earlier check set.
            NewToolStripButton.Enabled = Main.EmployeesDataGridView.Tag = "Current"

            QtrToShow.curYear = Year(Now)
            QtrToShow.StartDate = "01/01/" & Year(Now)
            ' EndDate is the first day of the next year, an exclusive bound. Purge shows it minus
            ' one day as the last day of the period.
            QtrToShow.EndDate = DateAdd(DateInterval.Year, 1, QtrToShow.StartDate)
            SetQuarter("Year")
            ' The list selects the employee whose SSN is current in Main.
            EmployeesBindingSource.Position = EmployeesBindingSource.Find("SSN", Main.EmployeesBindingSource.Current("SSN"))

            Me.WagesTableAdapter.Fill(Me.EzWagezDataSet.Wages)
            ' The filter is applied after the fill, so it acts on freshly loaded rows.
            SetWagesBindingSourceFilter()
            RefreshAllItems()
            FillListViewAll()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBoxLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossTextBox.LostFocus, TipsTextBox.LostFocus, AEICTextBox.LostFocus
        Try
            ' Non-numeric input becomes zero before it is formatted, so these boxes always hold a
            ' currency string once they lose focus.
            If Not IsNumeric(sender.text) Then sender.text = "0"
            sender.Text = FormatCurrency(sender.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBoxTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrossTextBox.TextChanged, TipsTextBox.TextChanged
        ' Text is formatted only when it was not typed by the user, which leaves typing alone
        ' while values set by code or binding are shown as currency.
        If Not (sender.Modified) And IsNumeric(sender.text) Then
            sender.Text = FormatCurrency(sender.Text)
        End If
    End Sub

    Private Sub labelTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGross.TextChanged, lblMedicare.TextChanged, lblSS.TextChanged, lblFed.TextChanged, lblMedicare2.TextChanged, lblSS2.TextChanged, lblFed2.TextChanged, lblNet2.TextChanged, lblNet.TextChanged, lblTips.TextChanged, lblAEIC.TextChanged
        If IsNumeric(sender.Text) Then
            sender.Text = FormatCurrency(sender.Text)
        End If
    End Sub

    Private Sub btnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecord.Click
        Try

            ' CDbl accepts the currency text the label handler writes, so a net amount of zero or
            ' less blocks recording.
            If CDbl(lblNet2.Text) <= 0 Then
                MsgBox("You cannot record this check", MsgBoxStyle.Exclamation, "Check Amount is Invalid")
                Exit Sub

            ElseIf Trim(TextBoxCheckNo.Text) = "" Then
                With ToolTip1
                    .Tag = TextBoxCheckNo.Name
                    .ToolTipTitle = "Check No is Required"
                    .Show("Enter a valid check number", TextBoxCheckNo)
                End With
                Exit Sub
            End If

            ' This separate BindingSource has no filter and searches the whole Wages table, unlike
            ' WagesBindingSource.
            Dim dv As New BindingSource
            dv.DataSource = EzWagezDataSet
            dv.DataMember = "Wages"
            Dim find As Long = dv.Find("CheckNo", TextBoxCheckNo.Text)

            If find > -1 Then
                ' A match on the row being edited has the same RecID and is allowed. Any other
                ' match is a duplicate, and its check date is shown for 4000 ms.
                If dv(find)("RecID") <> WagesBindingSource.Current("RecID") Then
                    With ToolTip1
                        .ToolTipTitle = "Duplicate Check Number"
                        .Show("Check date: " & Format(dv(find)("checkdate"), "MM/dd/yyyy"), TextBoxCheckNo, 4000)
                    End With

                    Exit Sub
                End If
            End If

            WagesBindingNavigator.Enabled = True
            With WagesBindingSource

                ' The wage row is linked to the employee through the SSN, and its year comes from
                ' the pay period date.
                .Current("EmployeeID") = EmployeesBindingSource.Current("SSN")
                .Current("CurYear") = Year(PayPeriodPicker.Value)
            End With
            PullBoundValues(Me)
            Me.Validate()
            WagesBindingSource.EndEdit()
            WagesTableAdapter.Update(Me.EzWagezDataSet)
            ' Both this form and Main are refilled after the update, so they show the saved row.
            WagesTableAdapter.Fill(Me.EzWagezDataSet.Wages)
            Main.WagesTableAdapter.Fill(Main.EzWagezDataSet.Wages)
            Main.WagesDataGridView.Refresh()
            If Main.Visible Then
                Main.Validate()

            End If
            grpView.Visible = True
            ' After a save the Cancel button reads "Modify".
            btnCancel.Text = "Modify"
            SumEmpTotals()
            FillListViewAll()
            DisableCheck()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The same routine is the last step of recording a check.
        DisableCheck()
    End Sub
End Class
