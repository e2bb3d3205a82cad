''' <summary>
''' Drives the employee screen through its controls: each test resets the database, seeds employees
''' and checks, opens Main, clicks its toolbar and the host window's menus, then compares the grid
''' header, the binding sources and the rows actually stored. Dialogs raised by an action are
''' answered through Answering, and the texts it returns are inspected where a message matters.
''' After closing the screen, a test calls FreshStartKeepingData before reopening, so the data is
''' read back from the database and not from the closed form.
''' </summary>
Public Class EmployeesTests

    Private Shared Function OpenMain() As Main
        Dim Screen As Main = EzWagez.My.MyProject.Forms.Main
        Screen.Show()
        ' Tests read the header and counts as soon as this returns, so the form is shown and
        ' settled first.
        Settle()
        Return Screen
    End Function

    Private Shared Function Header(ByVal Screen As Main) As String
        ' The first column's header carries the count text the tests compare, such as "2 Current
        ' Employees", "1 Former Employee" or "No Current Employees".
        Return Screen.EmployeesDataGridView.Columns(0).HeaderText
    End Function

    <Fact>
    Public Sub ListsCurrentAndFormerEmployeesWithTheirCountAndChecks()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddEmployee("222-22-2222", "Bob", "Ray", "Active")
        AddEmployee("333-33-3333", "Cy", "Orr", "Resigned")
        AddCheck("222-22-2222", 7, #2/1/2008#, 300D)
        AddCheck("222-22-2222", 8, #2/8/2008#, 300D)
        AddCheck("111-11-1111", 9, #2/8/2008#, 300D)
        Dim Screen As Main = OpenMain()
        ' Three employees are seeded but one is Resigned, so the current list counts 2 and its
        ' header uses the plural.
        Assert.Equal("2 Current Employees", Header(Screen))
        Assert.Equal(2, Screen.EmployeesBindingSource.Count)

        ' Moving to the employee with two checks must narrow the wages binding source to those
        ' two, leaving out the check of the other employee.
        Screen.EmployeesBindingSource.Position = Screen.EmployeesBindingSource.Find("SSN", "222-22-2222")
        Assert.Equal(2, Screen.WagesBindingSource.Count)

        Dim Host As EzPayroll = EzWagez.My.MyProject.Forms.EzPayroll
        Answering(Sub() Host.FormerEmployeesToolStripMenuItem.PerformClick())
        Assert.Equal(1, Screen.EmployeesBindingSource.Count)
        Assert.Equal("1 Former Employee", Header(Screen))
        ' With no middle initial, FormattedName holds two spaces between the first and last names.
        Assert.Equal("Cy  Orr", Screen.EmployeesBindingSource.Current("FormattedName"))
        Answering(Sub() Host.CurrentEmployeesToolStripMenuItem.PerformClick())
        Assert.Equal(2, Screen.EmployeesBindingSource.Count)
        Assert.Equal("2 Current Employees", Header(Screen))

        ' With no former employee, the header says so when the list is read.
        Screen.Close()
        ' The rows are deleted straight from the database while the screen is closed, so the empty
        ' wording must come from reading the table on the next open.
        Execute("DELETE FROM Employees")
        FreshStartKeepingData()
        Assert.Equal("No Current Employees", Header(OpenMain()))
    End Sub

    <Fact>
    Public Sub SaveIsRefusedByEachCheckThenAGoodRecordIsStored()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        Dim Screen As Main = OpenMain()
        ' New leaves a blank record that the typed fields below fill in.
        Answering(Sub() Screen.NewToolStripButton.PerformClick())
        Settle()

        ' Tag is cleared before each attempt so that a stale name can't pass; a refusal must leave
        ' the offending control's name in ToolTip1.Tag and keep the seeded employee as the only
        ' stored row.
        Dim Refused = Sub(Field As Control)
                          Screen.ToolTip1.Tag = ""
                          Answering(Sub() Screen.SaveToolStripButton.PerformClick())
                          Assert.Equal(Field.Name, Screen.ToolTip1.Tag)
                          Assert.Equal(1, Query("SELECT * FROM Employees").Rows.Count)
                      End Sub
        ' Five digits are refused; the nine digits typed next are stored in dashed form, as the
        ' later query by the dashed SSN shows.
        Type(Screen.SSNTextBox, "12345")
        Refused(Screen.SSNTextBox)
        Type(Screen.SSNTextBox, "123456789")
        Type(Screen.LastNameTextBox, "Smith")
        Type(Screen.FirstNameTextBox, "Jo")
        Type(Screen.RateTextBox, "12.5")
        Type(Screen.OvertimeRateTextBox, "18.75")
        Screen.cboStatus.SelectedIndex = 1
        Screen.DateTimePickerStart.Value = #3/1/2008#
        ' An end date earlier than the start date is refused while status index 1 is chosen, and
        ' the refusal names the end-date picker.
        Screen.DateTimePickerEnd.Value = #2/1/2008#
        Refused(Screen.DateTimePickerEnd)
        Screen.cboStatus.SelectedIndex = 0
        ' With pay type index 1 the refusal names the pay period box; going back to index 0 lets
        ' the save pass.
        Screen.cboPaytype.SelectedIndex = 1
        Refused(Screen.cboPayperiod)
        Screen.cboPaytype.SelectedIndex = 0
        Type(Screen.MITextBox, "Q")

        Answering(Sub() Screen.SaveToolStripButton.PerformClick())
        Dim Stored As DataTable = Query("SELECT FormattedName, Rate, OvertimeRate, Status, PayType FROM Employees WHERE SSN = '123-45-6789'")
        Assert.Equal(1, Stored.Rows.Count)
        Assert.Equal("Jo Q Smith", Stored.Rows(0)("FormattedName"))
        ' With status index 0 the stored termination date is today's date as text in the short
        ' pattern, not the value left in the end-date picker.
        Assert.Equal(Format(Today, "d"), Query("SELECT TerminationDate FROM Employees WHERE SSN = '123-45-6789'").Rows(0)(0))
        Assert.Equal(12.5D, CDec(Stored.Rows(0)("Rate")))
        Assert.Equal("123-45-6789", Screen.EmployeesBindingSource.Current("SSN"))
        ' A successful save shows New again and leaves the saved employee as the current record.
        Assert.True(Screen.NewToolStripButton.Visible)

        ' After a restart the employee is read back from the database.
        Screen.Close()
        FreshStartKeepingData()
        Dim Again As Main = OpenMain()
        Assert.Equal("Jo Q Smith", Again.EzWagezDataSet.Employees.FindBySSN("123-45-6789").FormattedName)
        ' The seeded employee without a middle initial keeps the double space after the restart.
        Assert.Equal("Ann  Lee", Again.EzWagezDataSet.Employees.FindBySSN("111-11-1111").FormattedName)
        Assert.Equal("2 Current Employees", Header(Again))
    End Sub

    <Fact>
    Public Sub OpenChangeSaveAndCancel()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active", Rate:=10D)
        Dim Screen As Main = OpenMain()
        Answering(Sub() Screen.OpenToolStripButton.PerformClick())
        ' The changed rate must already be in the database right after Save.
        Type(Screen.RateTextBox, "11")
        Answering(Sub() Screen.SaveToolStripButton.PerformClick())
        Assert.Equal(11D, CDec(Query("SELECT Rate FROM Employees").Rows(0)(0)))

        ' Cancel after Open puts back the record as stored, even a field already left.
        Answering(Sub() Screen.OpenToolStripButton.PerformClick())
        Type(Screen.LastNameTextBox, "Changed")
        ' WriteValue pushes the typed text into the bound row, so Cancel is checked against both
        ' the text box and the row itself.
        Screen.LastNameTextBox.DataBindings(0).WriteValue()
        Answering(Sub() Screen.BindingNavigatorCancel.PerformClick())
        Assert.Equal("Lee", Screen.LastNameTextBox.Text)
        Assert.Equal("Lee", Screen.EmployeesBindingSource.Current("LastName"))
        Assert.True(Screen.NewToolStripButton.Visible)

    End Sub

    <Fact>
    Public Sub StatusAndCityChangedTogetherAreBothStored()
        FreshStart()
        AddEmployee("111-22-3333", "Joe", "Day", "Active")
        Dim Screen As Main = OpenMain()
        Answering(Sub() Screen.OpenToolStripButton.PerformClick())
        Type(Screen.CityTextBox, "springfield")
        ' City and status index 1, with an end date, are changed in one edit, and a single Save
        ' must store both.
        Screen.cboStatus.SelectedIndex = 1
        Screen.DateTimePickerEnd.Value = #12/1/2008#
        Answering(Sub() Screen.SaveToolStripButton.PerformClick())
        Dim Stored As DataRow = Query("SELECT City, Status, TerminationDate FROM Employees").Rows(0)
        Assert.Equal("springfield", Stored("City"))
        Assert.Equal(Screen.cboStatus.Items(1), Stored("Status"))
        Assert.Equal(CDate(#12/1/2008#), CDate(Stored("TerminationDate")))
        ' Status index 1 takes the only employee out of the current list, so the header shows the
        ' zero wording and the employee appears among the former ones.
        Assert.Equal("No Current Employees", Header(Screen))
        Answering(Sub() EzWagez.My.MyProject.Forms.EzPayroll.FormerEmployeesToolStripMenuItem.PerformClick())
        Assert.Equal("Joe  Day", Screen.EmployeesBindingSource.Current("FormattedName"))
    End Sub

    <Fact>
    Public Sub DeleteTakesTheEmployeesChecksWithIt()
        FreshStart()
        AddEmployee("111-11-1111", "Ann", "Lee", "Active")
        AddEmployee("222-22-2222", "Bob", "Ray", "Active")
        AddCheck("111-11-1111", 1, #1/4/2008#, 400D)
        AddCheck("111-11-1111", 2, #1/11/2008#, 400D)
        AddCheck("222-22-2222", 3, #1/11/2008#, 400D)
        Dim Screen As Main = OpenMain()
        ' The row index comes from the binding source's Find, which assumes the grid rows follow
        ' the binding source's order; setting the current cell selects the employee to delete.
        Screen.EmployeesDataGridView.CurrentCell = Screen.EmployeesDataGridView.Rows(Screen.EmployeesBindingSource.Find("SSN", "111-11-1111")).Cells(0)
        Dim Shown = Answering(Sub() Screen.BindingNavigatorDeleteEmployee.PerformClick(), "Yes")
        ' The confirmation text ends with the employee's formatted name and a question mark.
        Assert.Contains("Ann  Lee?", Shown(0))
        Assert.Equal(0, Query("SELECT * FROM Employees WHERE SSN = '111-11-1111'").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM Wages WHERE EmployeeID = '111-11-1111'").Rows.Count)
        ' Only the other employee's check remains, so the delete takes exactly the deleted
        ' employee's wages.
        Assert.Equal(1, Query("SELECT * FROM Wages").Rows.Count)
        ' With one employee left, the header switches to the singular.
        Assert.Equal("1 Current Employee", Header(Screen))
    End Sub
End Class
