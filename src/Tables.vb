''' <summary>
''' A Windows form for viewing and editing the withholding, allowance and earned-income-credit
''' tables, all held in one shared EzWagezDataSet. On load every table adapter fills its table, and
''' Single Daily becomes the current table. ReFillDetailView runs whenever a cell is entered in the
''' master grid and swaps curBindingSource and curTableAdapter. SaveTableData later writes through
''' that pair, so a save goes to whichever table was selected last. Key presses set the Modified
''' flag and successful saves clear it; closing asks for confirmation only while it is set.
''' </summary>
Public Class Tables
    Private curBindingSource As BindingSource
    ''' <summary>
    ''' This is declared Object so any of the generated adapter types fits. The Update call on it is
    ''' late-bound and resolved at run time, which needs Option Strict Off.
    ''' </summary>
    Private curTableAdapter As Object

    ''' <summary>
    ''' Only the form's KeyPress handler sets this flag, and the three save paths clear it;
    ''' detail-grid cell edits mark DetailGridView.Tag instead.
    ''' </summary>
    Private Modified As Boolean

    ''' <summary>
    ''' Validate pushes the focused control's pending value into its binding, and EndEdit commits
    ''' the current row. Update then writes the added, changed and deleted rows of SingleDaily only.
    ''' On an error the message is shown and the dataset keeps its unsaved changes.
    ''' </summary>
    Private Sub SingleDailyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Validate()
            Me.SingleDailyBindingSource.EndEdit()
            Me.SingleDailyTableAdapter.Update(Me.EzWagezDataSet.SingleDaily)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Tables_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub

    Private Sub Tables_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When nothing is flagged, the form closes without a prompt.
        If Modified Then
            If MessageBox.Show("You might have made soime modifications that" & vbCrLf & "you did not save. Do you still want to exit?", "Did you Save before Exiting?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                e.Cancel = False
            Else
                ' Answering No cancels the close, so the form and its unsaved rows stay open.
                e.Cancel = True
                Exit Sub
            End If

        End If

    End Sub

    Private Sub Tables_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Modified = True

    End Sub

    Private Sub frmTables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each Fill loads one table into the shared dataset that the form's binding sources read
        ' from.
        Me.AEICPercTableAdapter.Fill(Me.EzWagezDataSet.AEICPerc)
        Me.AEICTableAdapter.Fill(Me.EzWagezDataSet.AEIC)
        Me.AllowanceTableAdapter.Fill(Me.EzWagezDataSet.Allowance)
        Me.TablesTableAdapter.Fill(Me.EzWagezDataSet.WHTables)
        Me.SingleSemiMonthlyTableAdapter.Fill(Me.EzWagezDataSet.SingleSemiMonthly)
        Me.MarriedBiWeeklyTableAdapter.Fill(Me.EzWagezDataSet.MarriedBiWeekly)
        Me.SingleBiWeeklyTableAdapter.Fill(Me.EzWagezDataSet.SingleBiWeekly)
        Me.MarriedSemiMonthlyTableAdapter.Fill(Me.EzWagezDataSet.MarriedSemiMonthly)
        Me.MarriedWeeklyTableAdapter.Fill(Me.EzWagezDataSet.MarriedWeekly)
        Me.SingleWeeklyTableAdapter.Fill(Me.EzWagezDataSet.SingleWeekly)
        Me.MarriedDailyTableAdapter.Fill(Me.EzWagezDataSet.MarriedDaily)
        Me.MarriedMonthlyTableAdapter.Fill(Me.EzWagezDataSet.MarriedMonthly)
        Me.SingleMonthlyTableAdapter.Fill(Me.EzWagezDataSet.SingleMonthly)
        Me.SingleDailyTableAdapter.Fill(Me.EzWagezDataSet.SingleDaily)
        ' The detail grid opens on Single Daily, so that table is saved until another is picked.
        curBindingSource = SingleDailyBindingSource
        curTableAdapter = SingleDailyTableAdapter

    End Sub

    Private Sub ReFillDetailView()
        Try
            ' WHTable takes the master grid's Tag rather than the entered cell's value. If the Tag
            ' matches none of the ten cases, the previous current table and grid source stay
            ' unchanged, yet the label below is still rewritten.
            WHTable = WHTablesDataGridView.Tag
            Select Case WHTable
                Case aWHTable.SingleDaily
                    curBindingSource = SingleDailyBindingSource
                    curTableAdapter = SingleDailyTableAdapter
                    DetailGridView.DataSource = SingleDailyBindingSource
                Case aWHTable.MarriedDaily
                    curBindingSource = MarriedDailyBindingSource
                    curTableAdapter = MarriedDailyTableAdapter
                    DetailGridView.DataSource = MarriedDailyBindingSource
                Case aWHTable.SingleWeekly
                    curBindingSource = SingleWeeklyBindingSource
                    curTableAdapter = SingleWeeklyTableAdapter
                    DetailGridView.DataSource = SingleWeeklyBindingSource
                Case aWHTable.MarriedWeekly
                    curBindingSource = MarriedWeeklyBindingSource
                    curTableAdapter = MarriedWeeklyTableAdapter
                    DetailGridView.DataSource = MarriedWeeklyBindingSource
                Case aWHTable.SingleBiweekly
                    curBindingSource = SingleBiWeeklyBindingSource
                    curTableAdapter = SingleBiWeeklyTableAdapter
                    DetailGridView.DataSource = SingleBiWeeklyBindingSource
                Case aWHTable.MarriedBiweekly
                    curBindingSource = MarriedBiWeeklyBindingSource
                    curTableAdapter = MarriedBiWeeklyTableAdapter
                    DetailGridView.DataSource = MarriedBiWeeklyBindingSource
                Case aWHTable.SingleSemimonthly
                    curBindingSource = SingleSemiMonthlyBindingSource
                    curTableAdapter = SingleSemiMonthlyTableAdapter
                    DetailGridView.DataSource = SingleSemiMonthlyBindingSource
                Case aWHTable.MarriedSemimonthly
                    curBindingSource = MarriedSemiMonthlyBindingSource
                    curTableAdapter = MarriedSemiMonthlyTableAdapter
                    DetailGridView.DataSource = MarriedSemiMonthlyBindingSource
                Case aWHTable.SingleMonthly
                    curBindingSource = SingleMonthlyBindingSource
                    curTableAdapter = SingleMonthlyTableAdapter
                    DetailGridView.DataSource = SingleMonthlyBindingSource
                Case aWHTable.MarriedMonthly
                    curBindingSource = MarriedMonthlyBindingSource
                    curTableAdapter = MarriedMonthlyTableAdapter
                    DetailGridView.DataSource = MarriedMonthlyBindingSource
            End Select
            ' This throws if the grid has no current cell; the Catch below shows the message and
            ' leaves the earlier selection in place.
            lblTableType.Text = WHTablesDataGridView.CurrentCell.Value
            DetailGridView.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub WHTablesDataGridView_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WHTablesDataGridView.CellEnter
        ' Because this runs on every cell entry, moving through the master grid keeps the detail
        ' grid and save target in step.
        ReFillDetailView()

    End Sub

    Private Sub AllowanceBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowanceBindingNavigatorSaveItem.Click
        SaveTableData()
    End Sub

    ''' <summary>
    ''' The order matters: the grid and binding-source edits must be committed before Update, or the
    ''' row being typed in is not written. If any step throws, the later steps are skipped and
    ''' Modified stays True, so closing still prompts. The Allowance table is always saved here
    ''' along with the current withholding table.
    ''' </summary>
    Friend Sub SaveTableData()
        Try
            ' A cell still open for editing when Save is pressed is committed first.
            DetailGridView.EndEdit()
            PullBoundValues(Me)
            curBindingSource.EndEdit()
            ' A typed adapter's Update with the whole dataset writes only its own table, so
            ' passing EzWagezDataSet saves just the current withholding table.
            curTableAdapter.Update(Me.EzWagezDataSet)
            AllowanceBindingSource.EndEdit()
            AllowanceTableAdapter.Update(Me.EzWagezDataSet)
            DetailGridView.Tag = ""

            Modified = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DetailGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DetailGridView.CellEndEdit
        Try
            With DetailGridView
                ' This copies an edit in column 1 into column 0 of the next row, for rows 0 to 5
                ' only. For example, typing 500 into row 2 column 1 also puts 500 into row 3
                ' column 0. If that next row does not exist, the index throws and its message is
                ' shown.
                If .CurrentCell.ColumnIndex = 1 And .CurrentCell.RowIndex < 6 Then
                    .Rows(.CurrentRow.Index + 1).Cells(0).Value = .CurrentCell.Value
                End If

                ' SaveTableData clears this marker after a successful save.
                DetailGridView.Tag = "Modified"
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSaveAllowances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            AllowanceBindingSource.EndEdit()
            AllowanceTableAdapter.Update(Me.EzWagezDataSet)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBoxTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeeklyTextBox.TextChanged, SSCapTextBox.TextChanged, SemimonthlyTextBox.TextChanged, MonthlyTextBox.TextChanged, DailyTextBox.TextChanged, BiweeklyTextBox.TextChanged, AEICMarriedCapTextBox.TextChanged, AEICCapTextBox.TextChanged, SUTACapTextBox.TextChanged
        ' TextBox.Modified is False when the text was set by code or data binding and True after
        ' typing. So a bound value such as 1234.5 is shown as $1,234.50 under a US-dollar culture,
        ' while typed text is left alone until Validated.
        If Not sender.Modified Then 'Deal only with controls contents
            sender.Text = FormatCurrency(sender.Text)
        End If
    End Sub

    Private Sub TextBoxValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeeklyTextBox.Validated, SSCapTextBox.Validated, SemimonthlyTextBox.Validated, MonthlyTextBox.Validated, DailyTextBox.Validated, BiweeklyTextBox.Validated, AEICMarriedCapTextBox.Validated, AEICCapTextBox.Validated, SUTACapTextBox.Validated
        ' A cleared or non-numeric box is left as typed; FormatCurrency would throw on it.
        If IsNumeric(sender.Text) Then sender.Text = FormatCurrency(sender.Text)
    End Sub

    ''' <summary>
    ''' This does the same binding-only formatting for the earned-income-credit amount boxes.
    ''' </summary>
    Private Sub txtEICTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaymentAmount.TextChanged, txtAmount2.TextChanged, txtAmount1.TextChanged
        If Not sender.Modified Then 'Deal only with controls contents
            sender.Text = FormatCurrency(sender.Text)
        End If

    End Sub

    Private Sub txtEICValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaymentAmount.Validated, txtAmount2.Validated, txtAmount1.Validated
        ' As with the other amount boxes, only numeric text is formatted, so an empty or invalid
        ' entry stays as typed.
        If IsNumeric(sender.Text) Then sender.Text = FormatCurrency(sender.Text)
    End Sub

    Private Sub lblEICTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPaymentAmount.TextChanged, lblAmount2InExcess.TextChanged, lblAmount2.TextChanged, lblAmount1.TextChanged
        ' Labels have no Modified property, so any non-empty text is reformatted. This includes
        ' the already-formatted text that this same assignment produces.
        If sender.text <> "" Then
            sender.Text = FormatCurrency(sender.Text)
        End If


    End Sub

    Private Sub ToolStripButtonSaveEIC_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSaveEIC.Click
        Try
            ' The bound values are gathered before Validate and EndEdit, and only the AEIC table
            ' is written.
            PullBoundValues(Me)
            Me.Validate()
            Me.AEICBindingSource.EndEdit()
            Me.AEICTableAdapter.Update(Me.EzWagezDataSet)
            Modified = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButtonSaveAllowance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSaveAllowance.Click
        Try
            PullBoundValues(Me)
            Me.Validate()
            Me.AllowanceBindingSource.EndEdit()
            ' If the Allowance update throws, the AEICPerc save is skipped and Modified stays
            ' True.
            Me.AllowanceTableAdapter.Update(Me.EzWagezDataSet)

            Me.AEICPercBindingSource.EndEdit()
            Me.AEICPercTableAdapter.Update(Me.EzWagezDataSet)
            Modified = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
