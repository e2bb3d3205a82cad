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
            Return AppDomain.CurrentDomain.BaseDirectory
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
        For Each OpenForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            OpenForm.Dispose()
        Next
        With EzWagez.My.MyProject.Forms
            .Main = Nothing
            .EzPayroll = Nothing
            .Tables = Nothing
            .Upgrade = Nothing
        End With
        MyStat = New SystemStatus
        MyStat.GetSystemInfo()
        Return Folder
    End Function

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
    ''' Runs an action that opens a modal window (a message box, an input box, a dialog) and
    ''' answers each window as it comes with the next of the given answers: the text of a button
    ''' to press, or "=text" to type into the window's text box and press OK. Returns the texts
    ''' that the answered windows showed, one string a window.
    ''' </summary>
    Public Function Answering(ByVal Action As Action, ByVal ParamArray Answers() As String) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Pending As New Queue(Of String)(Answers)
        Dim Before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim Clock As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler Clock.Tick, _
            Sub()
                If Pending.Count = 0 Then Exit Sub
                For Each Window As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Before.Contains(Window) OrElse Not Window.Visible OrElse Not Window.Modal Then Continue For
                    Seen.Add(Window.Text & ": " & String.Join(" ", AllControls(Window).Where(Function(c) TypeOf c Is Label).Select(Function(c) c.Text)))
                    Dim Answer As String = Pending.Dequeue()
                    If Answer.StartsWith("=") Then
                        Dim Box = AllControls(Window).OfType(Of TextBox).First()
                        Box.Text = Answer.Substring(1)
                        Answer = "OK"
                    End If
                    Dim Pressed = AllControls(Window).OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
                    If Pressed Is Nothing Then Throw New XunitException("No button " & Answer & " in " & Seen.Last)
                    Before.Add(Window)
                    Pressed.PerformClick()
                    Exit For
                Next
            End Sub
        Clock.Start()
        Try
            Action()
            Dim Waited As Integer = 0
            While Pending.Count > 0 AndAlso Waited < 100
                Application.DoEvents()
                Thread.Sleep(50)
                Waited += 1
            End While
        Finally
            Clock.Stop()
        End Try
        Assert.True(Pending.Count = 0, "Windows not seen; answered: " & String.Join(" | ", Seen))
        Return Seen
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
