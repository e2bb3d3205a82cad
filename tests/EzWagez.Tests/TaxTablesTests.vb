Imports Mono.Data.Sqlite

''' <summary>
''' Edits the tax tables in the Tables form and checks what reaches the database and the next
''' calculated check. It then imports tables from a db.mdb file, which is accepted only when its
''' PID, passed through MyStat.Encypher, matches this installation's PID.
''' </summary>
Public Class TaxTablesTests

    Private Shared Sub EditCell(ByVal Grid As DataGridView, ByVal Column As Integer, ByVal Row As Integer, ByVal Text As String, _
                                Optional ByVal LeaveOpen As Boolean = False)
        ' Making the cell current first lets BeginEdit open an editing control on it.
        Grid.CurrentCell = Grid(Column, Row)
        ' Passing True selects the cell's text, which the new text then replaces.
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Text
        ' When left open, the edit is still pending as Save is pressed, so Save itself must commit
        ' it.
        If Not LeaveOpen Then Grid.EndEdit()
    End Sub

    <Fact>
    Public Sub AnEditedBracketAllowanceAndAEICAreSavedAndUsed()
        FreshStart()
        Dim Form As New Tables
        Answering(Sub() Form.Show())
        ' Saved before any table of the list is picked: the allowance and the Single Daily table shown.
        Type(Form.WeeklyTextBox, "70")
        ' Column 2 of row 1 is the MinDue of the bracket with ID 2.
        Answering(Sub() EditCell(Form.DetailGridView, 2, 1, "1.5"))
        Answering(Sub() Form.AllowanceBindingNavigatorSaveItem.PerformClick())
        Assert.Equal(70D, CDec(Query("SELECT Weekly FROM Allowance").Rows(0)(0)))
        Assert.Equal(1.5D, CDec(Query("SELECT MinDue FROM SingleDaily WHERE ID = 2").Rows(0)(0)))

        ' Row 2 of the table list is Single Weekly, and Settle lets the selection change load its
        ' brackets.
        Form.WHTablesDataGridView.CurrentCell = Form.WHTablesDataGridView(0, 2)
        Settle()
        Assert.Equal("Single Weekly", Form.lblTableType.Text)
        Assert.Equal(7, Form.DetailGridView.Rows.Count)
        ' Save is pressed while the edit is still open in its cell.
        EditCell(Form.DetailGridView, 1, 2, "700", LeaveOpen:=True)
        Answering(Sub() Form.AllowanceBindingNavigatorSaveItem.PerformClick())
        ' The next bracket starts where the edited one now ends.
        Assert.Equal(700D, CDec(Form.DetailGridView(0, 3).Value))
        Assert.Equal(700D, CDec(Query("SELECT Maximum FROM SingleWeekly WHERE ID = 3").Rows(0)(0)))
        Assert.Equal(700D, CDec(Query("SELECT Minimum FROM SingleWeekly WHERE ID = 4").Rows(0)(0)))

        ' Row 3 of the AEIC grid is the Weekly Single table checked below.
        Form.AEICDataGridView.CurrentCell = Form.AEICDataGridView(0, 3)
        Type(Form.txtAmount1, "170")
        Answering(Sub() Form.ToolStripButtonSaveEIC.PerformClick())
        Assert.Equal(170D, CDec(Query("SELECT Amount1 FROM AEIC WHERE TableName = 'Weekly Single'").Rows(0)(0)))

        ' Typed changes not saved are asked about before the window closes.
        Dim RaiseKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        RaiseKeyPress.Invoke(Form, {New KeyPressEventArgs("1"c)})
        ' Answering "No" to the question keeps the form open.
        Dim Shown = Answering(Sub() Form.Close(), "No")
        Assert.Contains("Did you Save before Exiting?", Shown(0))
        Assert.False(Form.IsDisposed)
        Answering(Sub() Form.Close(), "Yes")
        Assert.True(Form.IsDisposed)

        ' The next check is withheld with what was saved: 40 x 12.50 = 500, less one allowance
        ' of 70 = 430; 14.70 + 15% of (430 - 198) = 49.50.
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", "Hourly", "Weekly", "Single", 1, 12.5D)
        Dim Checks As PayChecks = OpenPayChecks("111-11-1111")
        NewCheck(Checks, "1", "40")
        Assert.Equal("$49.50", Checks.lblFed2.Text)
    End Sub

    ''' <summary>A db.mdb beside the database, with the tables of EzWagez.mdb and a PID row.</summary>
    Private Shared Function MakeImportFile(ByVal Folder As String, ByVal PID As String) As String
        Dim File As String = Path.Combine(Folder, "db.mdb")
        ' A copy of the program's database gives the file every table, and the statements below
        ' change a few of them so that the import can be seen.
        IO.File.Copy(Path.Combine(ProgramFolder, "EzWagez.mdb"), File)
        Using Connection As New SqliteConnection("Data Source=" & File)
            Connection.Open()
            ' The PID table gets one row with the given value and the year 2009; SingleWeekly's
            ' MinDue for ID 3 becomes 15.5, MarriedMonthly loses ID 7, and the weekly allowance
            ' becomes 70.
            For Each Statement In {"CREATE TABLE PID (RecID INTEGER PRIMARY KEY, PID TEXT, Year REAL)", _
                             "INSERT INTO PID (RecID, PID, Year) VALUES (1, @p0, 2009)", _
                             "UPDATE SingleWeekly SET MinDue = 15.5 WHERE ID = 3", _
                             "DELETE FROM MarriedMonthly WHERE ID = 7", _
                             "UPDATE Allowance SET Weekly = 70"}
                Using Command As New SqliteCommand(Statement, Connection)
                    ' Every statement is given @p0, though only the INSERT refers to it.
                    Command.Parameters.AddWithValue("@p0", PID)
                    Command.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return File
    End Function

    <Fact>
    Public Sub ImportReplacesEveryTaxTable()
        Dim Folder As String = FreshStart()
        MyStat.InternalInfo.PID = "EQWER1231"
        ' The file carries this installation's own PID, passed through the same Encypher, so the
        ' two match.
        MakeImportFile(Folder, MyStat.Encypher(MyStat.InternalInfo.PID))
        Dim Form As New Import
        Answering(Sub() Form.Show())
        ' The year shown comes from the file's PID row.
        Assert.Equal("2009", Form.lblYear.Text)
        Dim Shown = Answering(Sub() Form.btnContinue.PerformClick(), "OK")
        Assert.Contains("The tax table import has completed", Shown(0))
        ' The bracket found by its Minimum of 198 now holds the 15.5 set in the file.
        Assert.Equal(15.5D, CDec(Query("SELECT MinDue FROM SingleWeekly WHERE Minimum = 198").Rows(0)(0)))
        Assert.Equal(7, Query("SELECT * FROM SingleWeekly").Rows.Count)
        ' There are six rows, not seven, because the file's table replaces this one rather than
        ' being merged into it.
        Assert.Equal(6, Query("SELECT * FROM MarriedMonthly").Rows.Count)
        Assert.Equal(70D, CDec(Query("SELECT Weekly FROM Allowance").Rows(0)(0)))
        ' AEIC keeps its 15 rows, brought over unchanged.
        Assert.Equal(15, Query("SELECT * FROM AEIC").Rows.Count)
    End Sub

    <Fact>
    Public Sub ImportRefusesAFileOfAnotherInstallationOrName()
        Dim Folder As String = FreshStart()
        MyStat.InternalInfo.PID = "EQWER1231"
        ' The file carries another PID, so it must be refused.
        MakeImportFile(Folder, MyStat.Encypher("EZXCV4561"))
        Dim Form As New Import
        ' The refusal appears as soon as the form opens.
        Dim Shown = Answering(Sub() Form.Show(), "OK")
        Assert.Contains("Tax Table Import File is Invalid", Shown(0))
        ' The original values remain: 6.2 and 67.31, not the file's 70.
        Assert.Equal(6.2D, CDec(Query("SELECT SS FROM Allowance").Rows(0)(0)))
        Assert.Equal(67.31D, CDec(Query("SELECT Weekly FROM Allowance").Rows(0)(0)))

        ' Only a file named db.mdb is taken; a cancelled choice says nothing.
        Dim Other As String = Path.Combine(Folder, "taxes.mdb")
        File.Copy(Path.Combine(Folder, "db.mdb"), Other)
        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        ' The refused file left the main screen open, which the import first asks to close.
        Shown = Answering(Sub() Host.ImportTaxTablesToolStripMenuItem.PerformClick(), "Yes", "=" & Other & "|Open", "OK")
        Assert.Contains("must be closed", Shown(0))
        Assert.Contains("taxes.mdb is not a Tax Table Import File", Shown(2))
        ' The single Cancel answers the file choice, and any further window would fail the test.
        Answering(Sub() Host.ImportTaxTablesToolStripMenuItem.PerformClick(), "Cancel")
    End Sub
End Class
