Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing
Module Module1
    Public Enum Registration
        FreeTrial = 0
        Registered = 1
        Expired = 2
    End Enum
    Public Enum TransmissionType
        FreeTrialRegistration = 0
        Email = 1
        UpgradeRegistration = 2
    End Enum
    ''' <summary>
    ''' Values start at 1 and pair by pay period: odd is Single, even is Married.
    ''' </summary>
    Public Enum aWHTable
        SingleDaily = 1
        MarriedDaily = 2
        SingleWeekly = 3
        MarriedWeekly = 4
        SingleBiweekly = 5
        MarriedBiweekly = 6
        SingleSemimonthly = 7
        MarriedSemimonthly = 8
        SingleMonthly = 9
        MarriedMonthly = 10
    End Enum
    Public Structure anEmail
        Dim Name As String
        Dim Email As String
        Dim Business As String
        Dim Employees As String
        Dim Comments As TextBox
    End Structure
    Public Structure QtrTotals
        Dim Gross As Double
        Dim Tips As Double
        Dim Fed As Double
        Dim SS As Double
        Dim AEIC As Double
        Dim Medicare As Double
        Dim SSPerc As Double
        Dim MedPerc As Double
        Dim YearGross As Double
        Dim NoEmployees As Integer
    End Structure
    Public InstallationFile As String = "C:\Program Files\EzWagezSetupFiles"
    Public curEmail As anEmail
    Public WHTable As aWHTable
    Public MyStat As SystemStatus
    Public curQtrTotals As QtrTotals
    Private WithEvents PD As PrintDocument
    Private pimage As Image
    Public Sub PrintScreen(ByVal Settings As PrinterSettings)
        Dim iData As IDataObject
        Try
            Application.DoEvents()
            ' Alt+PrintScreen copies only the active window to the clipboard; the DoEvents calls
            ' around it let the keystroke be handled before the clipboard is read.
            SendKeys.Send("%{PRTSC}")
            Application.DoEvents()
            iData = Clipboard.GetDataObject()
            If pimage IsNot Nothing Then pimage.Dispose()
            pimage = iData.GetData(DataFormats.Bitmap)
            Application.DoEvents()
            If PD IsNot Nothing Then PD.Dispose()
            PD = New PrintDocument
            PD.PrinterSettings = Settings
            PD.Print()
        Catch er As Exception
            MsgBox(er.Message)
        End Try
    End Sub
    Private Sub PD_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PD.PrintPage
        Dim ULCorner As PointF
        ULCorner = New PointF(0, 0)
        ' The capture is drawn once at its own size from the page's top-left corner; HasMorePages
        ' is never set, so one page prints.
        e.Graphics.DrawImage(pimage, ULCorner)
    End Sub
    ''' <summary>
    ''' Sets a binding source's filter from its first row: Mono keeps a position past the end of
    ''' a list that a filter shortens, and no position at all in an empty list that a filter
    ''' fills: there the bound controls are told of the rows once the first is current.
    ''' </summary>
    Public Sub SetFilter(ByVal Source As BindingSource, ByVal Filter As String)
        If Source.Count > 0 Then
            Source.Position = 0
            Source.Filter = Filter
        Else
            Source.RaiseListChangedEvents = False
            Source.Filter = Filter
            Source.RaiseListChangedEvents = True
            Source.Position = 0
            Source.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' Adds a row and makes it the current one, as .NET's AddNew does and Mono's does not. Mono
    ''' binds no empty date or flag into a date picker or check box, so Prepare fills those first.
    ''' </summary>
    Public Function AddCurrentRow(ByVal Source As BindingSource, Optional ByVal Prepare As Action(Of DataRowView) = Nothing) As DataRowView
        Dim Row As DataRowView = Source.AddNew()
        If Prepare IsNot Nothing Then Prepare(Row)
        Source.Position = Source.Count - 1
        Return Row
    End Function

    ''' <summary>
    ''' Writes the values that a form's bound controls show into their current rows, as .NET does
    ''' when an edit ends and Mono does not. Labels go first, and hidden labels and controls
    ''' hidden on a shown form not at all, so a box that edits a field wins over a label that
    ''' shows it. Currency text such as "$1,234.50"
    ''' is read as a number, and an empty text as no value.
    ''' </summary>
    Public Sub PullBoundValues(ByVal Parent As Control)
        Dim Links As New List(Of Binding)
        Dim Writes As New List(Of Action)
        CollectBindings(Parent, Links)
        For Each Link As Binding In Links.OrderBy(Function(b) If(TypeOf b.Control Is Label, 0, 1))
            Dim Row As DataRow = CType(Link.BindingManagerBase.Current, DataRowView).Row
            Dim Column As DataColumn = Row.Table.Columns(Link.BindingMemberInfo.BindingField)
            ' A date picker gives a text column the date as it shows it, and a date column its value.
            If TypeOf Link.Control Is DateTimePicker AndAlso (Link.PropertyName = "Text") <> (Column.DataType Is GetType(String)) Then Continue For
            Dim Value As Object = CallByName(Link.Control, Link.PropertyName, CallType.Get)
            If TypeOf Value Is String AndAlso Column.DataType IsNot GetType(String) Then
                If Trim(Value) = "" Then
                    Value = DBNull.Value
                ElseIf Column.DataType Is GetType(Date) Then
                    Value = CDate(Value)
                ElseIf Column.DataType IsNot GetType(Boolean) Then
                    Value = Convert.ChangeType(Decimal.Parse(Value, Globalization.NumberStyles.Any), Column.DataType)
                End If
            End If
            ' Every value is read before any is written: a written value can move the row out of a
            ' filtered list, and the controls on to another row.
            Writes.Add(Sub() Row(Column) = Value)
        Next
        Writes.ForEach(Sub(Write) Write())
    End Sub

    Private Sub CollectBindings(ByVal Parent As Control, ByVal Links As List(Of Binding))
        For Each Child As Control In Parent.Controls
            Dim Hidden As Boolean = Not Child.Visible AndAlso (TypeOf Child Is Label OrElse Parent.Visible)
            For Each Link As Binding In Child.DataBindings
                If Not Hidden AndAlso Link.DataSourceUpdateMode <> DataSourceUpdateMode.Never AndAlso Link.BindingManagerBase IsNot Nothing _
                    AndAlso Link.BindingManagerBase.Count > 0 AndAlso Link.PropertyName <> "SelectedItem" AndAlso Link.PropertyName <> "Tag" Then Links.Add(Link)
            Next
            CollectBindings(Child, Links)
        Next
    End Sub
    'CallProcess Subroutine: runs the program at the given path and waits for it to exit
    Public Sub CallProcess(ByVal path As String)
        Dim proc As New System.Diagnostics.Process
        Try
            proc.StartInfo.FileName = path
            proc.Start()
            ' This blocks the calling thread, so the UI stays unresponsive until the started
            ' program exits.
            proc.WaitForExit()
            proc.Close()
        Catch er As Exception
            MsgBox(er.Message)
        End Try
    End Sub 'end CallProcess Subroutine
End Module
