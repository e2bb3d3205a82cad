Imports System.Threading
Imports Xunit.Sdk

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test shares: a fresh copy of the database, the program's state behind the licence
''' gate, and answers to the message boxes a job raises.
''' </summary>
Public Module TestSupport

    ''' <summary>The folder of the test program, which holds the pristine EzWagez.mdb.</summary>
    Public ReadOnly Property ProgramFolder() As String
        Get
            Return Path.GetDirectoryName(New Uri(GetType(TestSupport).Assembly.CodeBase).LocalPath)
        End Get
    End Property

    ''' <summary>
    ''' A new folder with a fresh copy of the database, set as the program's DataDirectory; the
    ''' forms the program keeps are dropped, and MyStat is read from this machine as
    ''' EzPayroll_Load does, without the registration that follows it.
    ''' </summary>
    Public Function FreshStart() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "EzWagezTest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(ProgramFolder, "EzWagez.mdb"), Path.Combine(Folder, "EzWagez.mdb"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder & "/")
        FreshStartKeepingData()
        Return Folder
    End Function

    ''' <summary>As a restart of the program: new forms and state on the same database.</summary>
    Public Sub FreshStartKeepingData()
        DropForms()
        MyStat = New SystemStatus
        MyStat.GetSystemInfo()
    End Sub

    ''' <summary>
    ''' Disposes the program's forms, here and when the tests end, so that none is left for
    ''' Mono's finalizer to dispose after the display has gone.
    ''' </summary>
    Private Sub DropForms()
        Static Hooked As Boolean
        If Not Hooked Then AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() DropForms()
        Hooked = True
        For Each OpenForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            OpenForm.Dispose()
        Next
        Dim Forms As Object = EzWagez.My.MyProject.Forms
        For Each Kept In Forms.GetType().GetProperties().Where(Function(p) GetType(Form).IsAssignableFrom(p.PropertyType))
            Kept.SetValue(Forms, Nothing)
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>Runs SQL on the test's database with the values as parameters @p0, @p1, ...</summary>
    Public Sub Execute(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using Connection As New Mono.Data.Sqlite.SqliteConnection(EzWagez.My.Settings.EzWagezConnectionString), _
              Command As New Mono.Data.Sqlite.SqliteCommand(Sql, Connection)
            For I As Integer = 0 To Values.Length - 1
                Command.Parameters.AddWithValue("@p" & I, Values(I))
            Next
            Connection.Open()
            Command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>An employee as the Employees table stores one.</summary>
    Public Sub AddEmployee(ByVal SSN As String, ByVal First As String, ByVal Last As String, ByVal Status As String, _
                           Optional ByVal PayType As String = "Hourly", Optional ByVal PayPeriod As String = "Weekly", _
                           Optional ByVal FilingStatus As String = "Single", Optional ByVal Allowances As Integer = 0, _
                           Optional ByVal Rate As Decimal = 10D, Optional ByVal AEIC As Boolean = False)
        Execute("INSERT INTO Employees (SSN, FirstName, MI, LastName, FormattedName, Status, Allowances, FilingStatus, PayPeriod, PayType, Rate, OvertimeRate, AEIC, BothSpousesFilingCert, HireDate, TerminationDate, DOB) " & _
                "VALUES (@p0, @p1, '', @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, 0, @p12, @p12, @p13)", _
                SSN, First, Last, First & "  " & Last, Status, Allowances, FilingStatus, PayPeriod, PayType, Rate, Rate * 1.5D, AEIC, "1/2/2008", #1/1/1980#)
    End Sub

    ''' <summary>A check as the Wages table stores one.</summary>
    Public Sub AddCheck(ByVal SSN As String, ByVal CheckNo As Integer, ByVal CheckDate As Date, ByVal Gross As Decimal, _
                        Optional ByVal Fed As Decimal = 0D, Optional ByVal SS As Decimal = 0D, Optional ByVal Medicare As Decimal = 0D)
        Execute("INSERT INTO Wages (CheckNo, PayPeriodEnding, CurYear, EmployeeID, Tips, Gross, Fed, SS, Medicare, AEIC, CheckDate, Hours, OverTimeHours, Net, Notes) " & _
                "VALUES (@p0, @p1, @p2, @p3, 0, @p4, @p5, @p6, @p7, 0, @p1, 0, 0, @p8, '')", _
                CheckNo, CheckDate, CheckDate.Year, SSN, Gross, Fed, SS, Medicare, Gross - Fed - SS - Medicare)
    End Sub

    ''' <summary>The main screen on the given employee (the first by default), and PayChecks opened on it as the Paychecks button does.</summary>
    Public Function OpenPayChecks(Optional ByVal SSN As String = Nothing) As PayChecks
        Dim Screen As Main = EzWagez.My.MyProject.Forms.Main
        Screen.Show()
        Settle()
        If SSN IsNot Nothing Then Screen.EmployeesBindingSource.Position = Screen.EmployeesBindingSource.Find("SSN", SSN)
        Dim Checks As New PayChecks
        Answering(Sub() Checks.Show())
        Return Checks
    End Function

    ''' <summary>New, the check number and any hours typed in, then Calculate.</summary>
    Public Sub NewCheck(ByVal Checks As PayChecks, ByVal CheckNo As String, Optional ByVal Hours As String = Nothing, _
                        Optional ByVal OvertimeHours As String = "")
        Answering(Sub() Checks.NewToolStripButton.PerformClick())
        Type(Checks.TextBoxCheckNo, CheckNo)
        If Hours IsNot Nothing Then
            Type(Checks.HoursTextBox, Hours)
            Type(Checks.OvertimeHoursTextBox, OvertimeHours)
        End If
        Answering(Sub() Checks.btnCalculateCheck.PerformClick())
    End Sub

    ''' <summary>Types into a control as a user does.</summary>
    Public Sub Type(ByVal Box As Control, ByVal Text As String)
        If TypeOf Box Is TextBoxBase Then CType(Box, TextBoxBase).Modified = True
        Box.Text = Text
    End Sub

    ''' <summary>Rows of a table of the test's database, read with SQL.</summary>
    Public Function Query(ByVal Sql As String) As DataTable
        Dim Result As New DataTable
        Using Connection As New Mono.Data.Sqlite.SqliteConnection(EzWagez.My.Settings.EzWagezConnectionString), _
              Adapter As New Mono.Data.Sqlite.SqliteDataAdapter(Sql, Connection)
            Adapter.Fill(Result)
        End Using
        Return Result
    End Function

    ''' <summary>
    ''' Runs an action that opens modal windows (message boxes, input boxes, dialogs) and answers
    ''' each with the next of the given answers: the text of a button to press, or "=text" to type
    ''' into the window's text box and press OK ("=text|Open" presses Open), each led by "choice>" to pick a radio button or
    ''' list item first, or "Close()" to close the window. A window beyond the answers fails the test.
    ''' Returns what each answered window showed.
    ''' </summary>
    Public Function Answering(ByVal Action As Action, ByVal ParamArray Answers() As String) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Unexpected As New List(Of String)
        Dim Pending As New Queue(Of String)(Answers)
        Dim Before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim Clock As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler Clock.Tick, _
            Sub()
                Try
                    AnswerWindows(Before, Pending, Seen, Unexpected)
                Catch ex As Exception
                    Unexpected.Add(ex.Message)
                End Try
            End Sub
        Clock.Start()
        Try
            Action()
            For Waited As Integer = 1 To 200
                If Pending.Count = 0 Then Exit For
                Application.DoEvents()
                Thread.Sleep(50)
            Next
            Settle()
        Finally
            Clock.Stop()
        End Try
        Assert.True(Unexpected.Count = 0, "Unexpected: " & String.Join(" | ", Unexpected))
        Assert.True(Pending.Count = 0, "Windows not seen; answered: " & String.Join(" | ", Seen))
        Return Seen
    End Function

    Private Sub AnswerWindows(ByVal Before As HashSet(Of Form), ByVal Pending As Queue(Of String), _
                              ByVal Seen As List(Of String), ByVal Unexpected As List(Of String))
        ' Once the test has failed, each tick closes what is left open, so that the test ends.
        If Unexpected.Count > 0 Then
            For Each Window As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                Window.Close()
            Next
            Exit Sub
        End If
        For Each Window As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Before.Contains(Window) OrElse Not Window.Visible OrElse Not Window.Modal Then Continue For
            Before.Add(Window)
            Dim Shown As String = Window.Text & ": " & WindowText(Window)
            Dim Buttons = AllControls(Window).OfType(Of Button).ToList()
            If Pending.Count = 0 Then
                Unexpected.Add(Shown)
                Buttons.Last().PerformClick()
                Exit For
            End If
            Dim Answer As String = Pending.Peek()
            Dim Choices() As String = Answer.Split(">"c)
            For Each Choice In Choices.Take(Choices.Length - 1)
                For Each Item As Control In AllControls(Window)
                    If TypeOf Item Is RadioButton AndAlso Item.Text = Choice Then CType(Item, RadioButton).Checked = True
                    If TypeOf Item Is ListBox Then CType(Item, ListBox).SelectedItem = CType(Item, ListBox).Items.Cast(Of Object).FirstOrDefault(Function(o) CStr(o) = Choice)
                Next
            Next
            Answer = Choices.Last()
            If Answer = "Close()" Then
                Pending.Dequeue()
                Seen.Add(Shown)
                Window.Close()
                Exit For
            End If
            If Answer.StartsWith("=") Then
                Dim Typed() As String = (Answer.Substring(1) & "|OK").Split("|"c)
                AllControls(Window).Where(Function(c) TypeOf c Is TextBox OrElse c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First().Text = Typed(0)
                Answer = Typed(1)
            End If
            Dim Pressed = Buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
            If (Pressed IsNot Nothing AndAlso Not Pressed.Visible) OrElse Not Buttons.Any(Function(b) b.Visible) Then
                ' The window is still at work, its answer or every button hidden: look again at
                ' the next tick.
                Before.Remove(Window)
                Exit For
            End If
            Pending.Dequeue()
            Seen.Add(Shown)
            If Pressed Is Nothing Then
                Unexpected.Add("no button " & Answer & " in " & Shown)
                Pressed = Buttons.Last()
            End If
            Pressed.PerformClick()
            Exit For
        Next
    End Sub

    ''' <summary>The labels of a window, or the message a message box draws.</summary>
    Private Function WindowText(ByVal Window As Form) As String
        Dim Parts As New List(Of String)(AllControls(Window).OfType(Of Label).Select(Function(c) c.Text))
        For Each Field In Window.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If Field.FieldType Is GetType(String) Then Parts.Add(CStr(Field.GetValue(Window)))
        Next
        Return String.Join(" ", Parts)
    End Function

    Public Iterator Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        For Each Child As Control In Parent.Controls
            Yield Child
            For Each Grandchild In AllControls(Child)
                Yield Grandchild
            Next
        Next
    End Function

    ''' <summary>Lets the form handle the events its work queued.</summary>
    Public Sub Settle()
        For I As Integer = 1 To 5
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub
End Module
