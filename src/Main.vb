' Runs an employee maintenance form. On load it fills the allowance, employee and wage tables of
' one dataset, and the wage grid then follows the current employee through an EmployeeID filter
' built from that employee's SSN. The form stays in browse mode until Open or New calls
' EnableEditing(True). Save runs ValidateUserInput, writes the row through the table adapter,
' refills the table and finds the employee again by SSN; Cancel either removes the new row or
' rejects its changes. Validation errors appear as tooltips whose Tag holds the target control's
' name, so the mouse handlers hide only the matching tip. Delete removes the employee's wage rows,
' then the employee, and updates both tables.
Option Explicit On


''' <summary>
''' Declares no fields of its own. State shared between handlers lives in the dataset, the two
''' binding sources, ToolTip1.Tag and BindingNavigatorCancel.Tag.
''' </summary>
Public Class Main

    Private Sub EmployeesSavetoolstripbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' Validate pushes pending control edits into the bindings, and EndEdit commits the
            ' current row to the table. Update only sees changes that have reached the table, so
            ' this order matters.
            Me.Validate()
            Me.EmployeesBindingSource.EndEdit()
            Me.EmployeesTableAdapter.Update(Me.EzWagezDataSet.Employees)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' All three tables are filled before the wage filter is set, because the filter reads
            ' the current employee's SSN.
            Me.AllowanceTableAdapter.Fill(Me.EzWagezDataSet.Allowance)
            Me.EmployeesTableAdapter.Fill(Me.EzWagezDataSet.Employees)
            Me.WagesTableAdapter.Fill(Me.EzWagezDataSet.Wages)
            SetWagesBindingSourceFilter()

            ' The grid's Tag text goes between the count and the noun. For example, 3 rows give "3
            ' <Tag> Employees" and 1 row gives "1 <Tag> Employee".
            If EmployeesBindingSource.Count > 0 Then
                EmployeesDataGridView.Columns(0).HeaderText = CStr(EmployeesBindingSource.Count) & " " & EmployeesDataGridView.Tag & " " & IIf(EmployeesBindingSource.Count = 1, "Employee", "Employees")
            Else
                EmployeesDataGridView.Columns(0).HeaderText = "No " & EmployeesDataGridView.Tag & " Employees"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Switches between browse mode (Enable False) and edit mode (Enable True). Each control gets
    ''' either Enable or Not Enable, so the two modes are exact opposites. In edit mode the grids,
    ''' navigator buttons and the EzPayroll parent's tool strip and menu are locked, Cancel and Save
    ''' appear, and the detail fields become writable.
    ''' </summary>
    Private Sub EnableEditing(ByVal Enable As Boolean)
        Try
            Me.EmployeesDataGridView.Enabled = Not Enable
            Me.WagesDataGridView.Enabled = Not Enable
            EzPayroll.ToolStrip.Enabled = Not Enable
            EzPayroll.MainMenuStrip.Enabled = Not Enable
            Me.NewToolStripButton.Visible = Not Enable
            Me.BindingNavigatorCancel.Visible = Enable
            Me.SaveToolStripButton.Enabled = Enable
            Me.BindingNavigatorDeleteEmployee.Visible = Not Enable
            Me.BindingNavigatorMoveFirstItem.Enabled = Not Enable
            Me.BindingNavigatorMovePreviousItem.Enabled = Not Enable
            Me.BindingNavigatorPositionItem.Enabled = Not Enable
            Me.BindingNavigatorCountItem.Enabled = Not Enable
            Me.BindingNavigatorMoveNextItem.Enabled = Not Enable
            Me.BindingNavigatorMoveLastItem.Enabled = Not Enable
            Me.OpenToolStripButton.Visible = Not Enable
            Me.NotesTextBox.ReadOnly = Not Enable
            Me.SaveToolStripButton.Enabled = Enable
            Me.FirstNameTextBox.ReadOnly = Not Enable
            Me.MITextBox.ReadOnly = Not Enable
            Me.LastNameTextBox.ReadOnly = Not Enable
            Me.AddressTextBox.ReadOnly = Not Enable
            Me.CityTextBox.ReadOnly = Not Enable
            Me.StateTextBox.ReadOnly = Not Enable
            Me.ZipTextBox.ReadOnly = Not Enable
            Me.HomePhoneTextBox.ReadOnly = Not Enable
            Me.CellPhoneTextBox.ReadOnly = Not Enable
            Me.DateTimePickerStart.Enabled = Enable
            Me.DOBDateTimePicker.Enabled = Enable
            Me.DateTimePickerEnd.Enabled = Enable
            Me.AllowancesTextBox.ReadOnly = Not Enable
            Me.cboFilingStatus.Enabled = Enable
            Me.cboStatus.Enabled = Enable
            Me.cboPayperiod.Enabled = Enable
            Me.cboPaytype.Enabled = Enable
            Me.RateTextBox.ReadOnly = Not Enable
            Me.OvertimeRateTextBox.ReadOnly = Not Enable
            Me.AEICCheckBox.Enabled = Enable
            Me.BothSpousesFilingCertCheckBox.Enabled = Enable
            Me.SSNTextBox.ReadOnly = Not Enable
            ' Focus, Show and ScrollControlIntoView bring the SSN box into view inside the
            ' scrolling detail panel. This runs on both entering and leaving edit mode.
            Me.SSNTextBox.Focus()
            Me.SSNTextBox.Show()
            Me.PanelEmplDetail.ScrollControlIntoView(SSNTextBox)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub AEICCheckBox_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AEICCheckBox.CheckStateChanged
        Try

            ' The both-spouses certificate box and its label show only while AEIC is checked.
            ' Unchecking AEIC also clears the certificate, so a hidden box cannot keep a True
            ' value.
            If AEICCheckBox.Checked Then
                Me.BothSpousesFilingCertCheckBox.Visible = True
                Me.lblBoth.Visible = True
            Else
                Me.BothSpousesFilingCertCheckBox.Checked = False
                Me.BothSpousesFilingCertCheckBox.Visible = False
                Me.lblBoth.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BindingNavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCancel.Click
        ' Tag is "New" only after NewToolStripButton_Click and "" after Open. A row added for a
        ' new employee is removed; an opened row gets back its stored values, which its controls
        ' then reread from the source.
        If Me.BindingNavigatorCancel.Tag = "New" Then EmployeesBindingSource.Remove(EmployeesBindingSource.Current) Else CType(EmployeesBindingSource.Current, DataRowView).Row.RejectChanges()
        ' False tells ResetBindings that only values changed, not the schema.
        EmployeesBindingSource.ResetBindings(False)
        EnableEditing(False)
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes the current employee along with every wage row whose
    ''' EmployeeID equals that employee's SSN.
    ''' </summary>
    Private Sub EmployeeDelete()
        Dim msg As String
        Try

            ' Setting the tooltip Tag to the navigator's name lets
            ' EmployeesBindingNavigator_MouseEnter hide this tip.
            If EmployeesBindingSource.Current Is Nothing Then
                With ToolTip1
                    .Tag = EmployeesBindingNavigator.Name
                    .ToolTipTitle = "Nothing to Delete"
                    .Show("You have no employees", EmployeesBindingNavigator)
                End With
            Else

                msg = "Deleting an employee will remove important historical" & vbCrLf & _
                      "wage information. You may instead set this employee's status" & vbCrLf & _
                      "to 'Inactive'. Do you wish to continue deleting " & vbCrLf & _
                       EmployeesBindingSource.Current("FormattedName") & "?"

                If MessageBox.Show(msg, "Please Confirm", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                With Me.WagesBindingSource
                    ' The wage filter is set here directly, so the wage view holds exactly this
                    ' employee's rows before the removal loop runs.
                    SetFilter(Me.WagesBindingSource, "EmployeeID='" & EmployeesBindingSource.Current("SSN") & "'")
                    .MoveFirst()
                End With
                ' Each RemoveCurrent deletes a row, and that row leaves the filtered view, so
                ' Count drops until it reaches 0. If the employee has no wage rows, the loop does
                ' nothing.
                While Me.WagesBindingSource.Count <> 0
                    Me.WagesBindingSource.RemoveCurrent()
                End While
                Me.EmployeesBindingSource.RemoveCurrent()
                Me.EmployeesBindingSource.EndEdit()
                ' The employee deletion reaches the database first. The deleted wage rows are sent
                ' afterwards by the Wages update.
                Me.EmployeesTableAdapter.Update(Me.EzWagezDataSet.Employees)

                Me.Validate()
                Me.WagesBindingSource.EndEdit()
                Me.WagesTableAdapter.Update(Me.EzWagezDataSet.Wages)
                ' When employees remain, the grid's current row is reselected. When the last one
                ' is gone, the Delete button is disabled.
                If Me.EmployeesBindingSource.Count > 0 Then
                    Me.EmployeesDataGridView.CurrentRow.Selected = True
                Else
                    Me.BindingNavigatorDeleteEmployee.Enabled = False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Validates the input, builds FormattedName, commits and saves the row, then reloads the
    ''' Employees table and returns to the saved employee by SSN. It leaves edit mode only after a
    ''' successful save.
    ''' </summary>
    Private Sub EmployeeSave()
        Dim strSSN As String = ""
        Dim strFirstName As String
        Dim strLastName As String
        Dim strMI As String
        Try

            ' Nothing is written when validation fails; ValidateUserInput has already shown a
            ' tooltip on the offending control.
            If Not ValidateUserInput() Then Exit Sub

            ' A null Allowances value is stored as 0 before the row is committed.
            If IsDBNull(Me.EmployeesBindingSource.Current("Allowances")) Then Me.EmployeesBindingSource.Current("Allowances") = 0
            'Computer FullName
            strFirstName = Me.FirstNameTextBox.Text
            strLastName = Me.LastNameTextBox.Text
            strMI = Me.MITextBox.Text
            ' For example, First "Ann", MI "B" and Last "Lee" give "Ann B Lee".
            Me.EmployeesBindingSource.Current("FormattedName") = strFirstName & IIf(strMI = "", " ", " " & strMI) & " " & strLastName
            PullBoundValues(Me)
            Me.Validate()
            Me.EmployeesBindingSource.EndEdit()
            Me.EmployeesTableAdapter.Update(Me.EzWagezDataSet.Employees)

            If EmployeesBindingSource.Current IsNot Nothing Then
                ' The SSN is read before the Fill below reloads the table; Find then uses it to
                ' move back to this employee's row.
                strSSN = CStr(EmployeesBindingSource.Current("SSN"))
            End If


            Me.EmployeesTableAdapter.Fill(Me.EzWagezDataSet.Employees)
            Me.EmployeesBindingSource.Position = EmployeesBindingSource.Find("SSN", strSSN)
            EnableEditing(False)
            ' Mono's grid takes no rows in while it is disabled for editing; this shows them.
            Me.EmployeesBindingSource.ResetBindings(False)

        Catch dce As ConstraintException
            Clipboard.Clear()
            Clipboard.SetText(dce.Message)
            MsgBox("This SSN is already assigned to an Existing employee", MsgBoxStyle.Exclamation, "Please Verify the SSN")
        Catch ex As Exception
            Clipboard.Clear()
            Clipboard.SetText(ex.Message)
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure. It shows a tooltip on
    ''' that control, puts the control's name in ToolTip1.Tag and returns False. It returns True
    ''' only when every check passes. If an exception occurs, it is shown by MsgBox and the function
    ''' returns its default value, False.
    ''' </summary>
    Private Function ValidateUserInput() As Boolean
        Dim blnIsOK As Boolean
        Dim lngRec As Long
        Try
            'initially, assume success
            blnIsOK = True
            ToolTip1.ToolTipTitle = "Please Check Your Input"


            ' Expects 11 characters with digits at positions 1–3, 5–6 and 8–11; for example,
            ' 123-45-6789 passes. The characters at positions 4 and 7 are not checked.
            If Not IsNumeric(Mid(SSNTextBox.Text, 1, 3)) Or
                Not IsNumeric(Mid(SSNTextBox.Text, 5, 2)) Or
                Not IsNumeric(Mid$(SSNTextBox.Text, 8, 4)) Or
                Len(SSNTextBox.Text) < 11 Or
                SSNTextBox.Text = "___-__-__" Then
                ToolTip1.Tag = SSNTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("SSN is not Valid", SSNTextBox)
                blnIsOK = False
                Return blnIsOK
            Else
                ' Find returns the index of a row with this SSN, or -1 if there is none. A match
                ' at the current position is the row being edited, so only a match elsewhere
                ' counts as a duplicate.
                lngRec = Me.EmployeesBindingSource.Find("SSN", SSNTextBox.Text)
                If lngRec > -1 And lngRec <> Me.EmployeesBindingSource.Position Then
                    ToolTip1.Tag = SSNTextBox.Name
                    ToolTip1.Show("This SSN belongs to an existing employee", SSNTextBox)
                    blnIsOK = False
                    Return blnIsOK
                End If
            End If
            If Trim(LastNameTextBox.TextLength) = 0 Then
                ToolTip1.Tag = LastNameTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Last Name is Required", LastNameTextBox)
                blnIsOK = False
                Return blnIsOK
            End If
            ' An empty middle initial is written to the row as an empty string.
            If Trim(MITextBox.TextLength) = 0 Then Me.EmployeesBindingSource.Current("MI") = ""
            If Trim(FirstNameTextBox.TextLength) = 0 Then
                ToolTip1.Tag = FirstNameTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's First Name is Required", FirstNameTextBox)
                blnIsOK = False
                Return blnIsOK
            End If
            ' An empty allowance count is filled in as "0" rather than rejected.
            If Trim(AllowancesTextBox.TextLength) = 0 Then
                AllowancesTextBox.Text = "0"
            End If
            If Not IsNumeric(RateTextBox.Text) Then
                ToolTip1.Tag = RateTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Pay Rate is Required", RateTextBox)
                blnIsOK = False
                Return blnIsOK
            End If
            ' By this point the text has passed IsNumeric, so it is compared with 0 as a number;
            ' the rate must be nonzero.
            If RateTextBox.Text = 0 Then
                ToolTip1.Tag = RateTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Pay Rate is Required", RateTextBox)
                blnIsOK = False
                Return blnIsOK
            End If
            ' The overtime rate is required, and must be nonzero, only for Hourly pay.
            If cboPaytype.Text = "Hourly" Then
                If Not IsNumeric(OvertimeRateTextBox.Text) Then
                    ToolTip1.Tag = OvertimeRateTextBox.Name
                    ToolTip1.ToolTipTitle = "Please Check your Entry"
                    ToolTip1.Show("Employee's Overtime Pay Rate is Required", OvertimeRateTextBox)
                    blnIsOK = False
                    Return blnIsOK
                End If
                If OvertimeRateTextBox.Text = 0 Then
                    ToolTip1.Tag = OvertimeRateTextBox.Name
                    ToolTip1.ToolTipTitle = "Please Check your Entry"
                    ToolTip1.Show("Employee's Overtime Pay Rate is Required", OvertimeRateTextBox)
                    blnIsOK = False
                    Return blnIsOK
                End If
            End If

            ' The end date is checked only while its picker is visible, which
            ' cboStatus_SelectedIndexChanged allows for any status except the first.
            If DateTimePickerEnd.Visible And DateTimePickerEnd.Value < DateTimePickerStart.Value Then
                ToolTip1.Tag = DateTimePickerEnd.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employment end date must be After employment start date", DateTimePickerEnd)
                blnIsOK = False
                Return blnIsOK
            End If
            ' Salaried employees cannot have a Daily pay period.
            If cboPaytype.Text = "Salaried" And cboPayperiod.Text = "Daily" Then
                ToolTip1.Tag = cboPayperiod.Name
                ToolTip1.ToolTipTitle = "Invalid Pay Period"
                ToolTip1.Show("Daily is not a valid selection for Salaried Employees", cboPayperiod)
                blnIsOK = False
                Return blnIsOK
            End If

            Return blnIsOK
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    Private Sub ErrorTextBoxMouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SSNTextBox.MouseMove, LastNameTextBox.MouseMove, FirstNameTextBox.MouseMove, RateTextBox.MouseMove, cboPayperiod.MouseMove, OvertimeRateTextBox.MouseMove, DateTimePickerEnd.MouseMove
        ' The tip is hidden only when ToolTip1.Tag names the control under the mouse, so a tip
        ' pointing at another control stays up.
        If Me.ToolTip1.Active And (Me.ToolTip1.Tag = sender.name) Then Me.ToolTip1.Hide(sender)

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        EmployeeSave()
    End Sub
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Try

            ' AddCurrentRow receives an initializer for the new row. It sets both flags to False,
            ' both hire and termination dates to today, and DOB to fifteen years before now.
            AddCurrentRow(EmployeesBindingSource, Sub(NewEmployee)
                                                      NewEmployee("AEIC") = False
                                                      NewEmployee("BothSpousesFilingCert") = False
                                                      NewEmployee("HireDate") = Format(Today, "d")
                                                      NewEmployee("TerminationDate") = Format(Today, "d")
                                                      NewEmployee("DOB") = DateAdd(DateInterval.Year, -15, Now())
                                                  End Sub)
            Me.DOBDateTimePicker.Value = DateAdd(DateInterval.Year, -15, Now())
            ' The combos reset to their first item. Whenever an index actually changes, the
            ' SelectedIndexChanged handlers below run: the overtime box is shown and the end-date
            ' picker is hidden.
            cboPayperiod.SelectedIndex = 0
            cboFilingStatus.SelectedIndex = 0
            cboPaytype.SelectedIndex = 0
            cboStatus.SelectedIndex = 0
            ' "New" tells BindingNavigatorCancel_Click to remove this row instead of rejecting
            ' changes.
            BindingNavigatorCancel.Tag = "New"
            EnableEditing(True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        Try
            ' With no current row, the tooltip is tagged with the navigator's name and edit mode
            ' is never entered.
            If EmployeesBindingSource.Current Is Nothing Then
                With ToolTip1
                    .Tag = EmployeesBindingNavigator.Name
                    .ToolTipTitle = "Nothing to Modify"
                    .Show("You have no employees", EmployeesBindingNavigator)
                End With
            Else
                ' An empty Tag makes Cancel call RejectChanges on the opened row.
                BindingNavigatorCancel.Tag = ""
                EnableEditing(True)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub cboPaytype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPaytype.SelectedIndexChanged
        ' The overtime box shows only when the first pay type is selected. Its label follows
        ' through OvertimeRateTextBox_VisibleChanged.
        OvertimeRateTextBox.Visible = cboPaytype.SelectedIndex = 0

    End Sub
    Private Sub OvertimeRateTextBox_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvertimeRateTextBox.VisibleChanged
        OvertimeRateLabel.Visible = OvertimeRateTextBox.Visible
    End Sub

    Private Sub AEICCheckBox_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AEICCheckBox.EnabledChanged
        ' Keeps the certificate box's Enabled in step with AEIC's, which EnableEditing toggles.
        BothSpousesFilingCertCheckBox.Enabled = sender.enabled
    End Sub

    Private Sub BindingNavigatorDeleteEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteEmployee.Click
        EmployeeDelete()
    End Sub
    ''' <summary>
    ''' Points the wage view at the current employee, or at an empty EmployeeID when there is none.
    ''' Load, CurrentChanged and PositionChanged all call this.
    ''' </summary>
    Private Sub SetWagesBindingSourceFilter()
        Try
            If EmployeesBindingSource.Current Is Nothing Then
                SetFilter(Me.WagesBindingSource, "EmployeeID=''")
            Else
                ' The SSN is placed in quotes. For example, 123-45-6789 gives the filter
                ' EmployeeID='123-45-6789'.
                SetFilter(WagesBindingSource, "EmployeeID='" & EmployeesBindingSource.Current("SSN") & "'")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub EmployeesBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.CurrentChanged
        Try

            ' Rebuilds the wage filter and the employee-count header, using the same wording as
            ' Main_Load, whenever the current employee changes, including after rows are added or
            ' removed.
            SetWagesBindingSourceFilter()
            If EmployeesBindingSource.Count > 0 Then
                EmployeesDataGridView.Columns(0).HeaderText = CStr(EmployeesBindingSource.Count) & " " & EmployeesDataGridView.Tag & " " & IIf(EmployeesBindingSource.Count = 1, "Employee", "Employees")
            Else
                EmployeesDataGridView.Columns(0).HeaderText = "No " & EmployeesDataGridView.Tag & " Employees"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub EmployeesBindingSource_PositionChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.PositionChanged
        Try
            ' The filter is reapplied only while employees exist. The wage grid is repainted
            ' either way.
            If EmployeesBindingSource.Count > 0 Then
                SetWagesBindingSourceFilter()
            End If
            WagesDataGridView.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AllowancesTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowancesTextBox.KeyPress
        ' Lets only digits and backspace (character code 8) through. Setting Handled discards any
        ' other key.
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If

    End Sub

    Private Sub FirstNameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.Validated, MITextBox.Validated, LastNameTextBox.Validated, StateTextBox.Validated, CityTextBox.Validated
        ' Applies proper case after validation. For example, "mary ann" becomes "Mary Ann", and a
        ' state entry of "ny" becomes "Ny".
        sender.text = StrConv(sender.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Try
            ' Sets the Upgrade form's Text and Tag before passing it to EzPayroll.ShowForm.
            Upgrade.Text = "EzWagez Home Page"
            Upgrade.Tag = "Help"
            EzPayroll.ShowForm(Upgrade)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub RateTextValidated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvertimeRateTextBox.Validated, RateTextBox.Validated
        Try
            ' Non-numeric text becomes "0" and is then formatted as currency in the current
            ' culture. For example, 12.5 shows as $12.50 under US settings.
            If Not IsNumeric(sender.text) Then
                sender.text = "0"
            End If
            sender.Text = FormatCurrency(sender.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub RateTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvertimeRateTextBox.TextChanged, RateTextBox.TextChanged

        ' Formats only text that was not typed by the user (Modified is False), such as values
        ' pushed in by data binding, so typing is never reformatted mid-entry.
        If Not sender.Modified And IsNumeric(sender.text) Then sender.Text = FormatCurrency(sender.Text)

    End Sub

    Private Sub EmployeesBindingNavigator_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingNavigator.MouseEnter
        ' Hides the "Nothing to Delete" or "Nothing to Modify" tip once the mouse enters the
        ' navigator it points at.
        If Me.ToolTip1.Tag = Me.EmployeesBindingNavigator.Name Then Me.ToolTip1.Hide(Me.EmployeesBindingNavigator)

    End Sub

    Private Sub DateTimePickerEnd_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerEnd.VisibleChanged
        ' The termination date label is shown and hidden together with its picker.
        TerminationDateLabel.Visible = sender.visible

    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        ' The first status hides the end-date picker, and any other status shows it.
        ' ValidateUserInput checks the end date only while the picker is visible.
        If cboStatus.SelectedIndex = 0 Then
            DateTimePickerEnd.Visible = False
        Else
            DateTimePickerEnd.Visible = True
        End If
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Try
            ' Printing to a file is turned off. The chosen printer settings reach PrintScreen only
            ' when the dialog returns OK.
            With PrintDialog1
                .AllowPrintToFile = False
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    PrintScreen(.PrinterSettings)
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub FirstNameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.TextChanged

    End Sub
End Class
