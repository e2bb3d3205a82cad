Imports System.Drawing
Imports System.Drawing.Printing

''' <summary>
''' Prints the PayChecks reports through the preview path, then measures the pages drawn: how many
''' there are and how many lines of text each carries.
''' </summary>
Public Class ReportsTests

    Private Shared ReadOnly ThisYear As Integer = Year(Now)

    ''' <summary>
    ''' Previews the report of a PayChecks tab with its Print button, then draws the same document
    ''' again and returns its pages.
    ''' </summary>
    Private Shared Function Pages(ByVal Checks As PayChecks, ByVal Tab As Integer) As PreviewPageInfo()
        ' The selected tab decides which report Print builds.
        Checks.TabControl1.SelectedIndex = Tab
        ' Print opens the preview dialog, which is closed at once, and its document stays set up
        ' for the second run.
        Answering(Sub() Checks.PrintToolStripButton.PerformClick(), "Close()")
        Dim Controller As New PreviewPrintController
        Dim Document As PrintDocument = Checks.PrintPreviewDialog1.Document
        ' A PreviewPrintController keeps each drawn page as an image instead of sending it to a
        ' printer.
        Document.PrintController = Controller
        ' The document is printed a second time here, so the counts also show that its paging
        ' starts over on each run.
        Answering(Sub() Document.Print())
        Return Controller.GetPreviewPageInfo()
    End Function

    ''' <summary>The rows of ink on a page: one for each line of text drawn.</summary>
    Private Shared Function InkedLines(ByVal Page As PreviewPageInfo) As Integer
        ' The page image is copied into a Bitmap so that its pixels can be read.
        Dim Picture As Bitmap = New Bitmap(Page.Image)
        Dim Lines As Integer = 0
        Dim WasInked As Boolean = False
        For Y As Integer = 0 To Picture.Height - 1
            Dim Inked As Boolean = False
            ' Only every other column is sampled, which halves the work.
            For X As Integer = 0 To Picture.Width - 1 Step 2
                If Picture.GetPixel(X, Y).GetBrightness() < 0.5 Then
                    Inked = True
                    Exit For
                End If
            Next
            ' A row counts only when it is inked after a blank one, so a line of text many pixels
            ' tall counts once; blank, ink, ink, blank, ink gives 2.
            If Inked AndAlso Not WasInked Then Lines += 1
            WasInked = Inked
        Next
        Return Lines
    End Function

    Private Shared Function OpenWithChecks(ByVal Employees As Integer, ByVal ChecksEach As Integer) As PayChecks
        FreshStart()
        For E As Integer = 1 To Employees
            ' Employee 2 gets "222-00-0000", which gives a distinct SSN to each employee from 1 to
            ' 9.
            Dim SSN As String = E & E & E & "-00-0000"
            AddEmployee(SSN, "Name" & E, "Last" & E, "Active")
            For C As Integer = 1 To ChecksEach
                ' Check numbers E x 1000 + C stay distinct across employees (employee 2's fifth
                ' check is 2005); dates run from January 2 and gross from 101.
                AddCheck(SSN, E * 1000 + C, New Date(ThisYear, 1, 1).AddDays(C), 100D + C, 10D, 6.2D, 1.45D)
            Next
        Next
        ' With no SSN given, the form opens on the main screen's first employee.
        Return OpenPayChecks()
    End Function

    <Fact>
    Public Sub PaymentHistoryRunsOnToASecondPageAndStartsAgainOnReprint()
        Dim Checks As PayChecks = OpenWithChecks(1, 60)
        Dim First = Pages(Checks, 0)
        Assert.Equal(2, First.Length)
        ' Sixty checks fill the first page and spill onto the second.
        Assert.True(InkedLines(First(0)) > InkedLines(First(1)))
        ' A second preview of the same form gives two pages again.
        Assert.Equal(2, Pages(Checks, 0).Length)
    End Sub

    <Fact>
    Public Sub AllEmployeesPrintsEachEmployeesChecksUnderTheirName()
        Dim Checks As PayChecks = OpenWithChecks(3, 20)
        Assert.Equal(3, Checks.ListViewAll.Groups.Count)
        ' There are twenty checks for each of three employees, in one group per employee.
        Assert.Equal(60, Checks.ListViewAll.Items.Count)
        Dim First = Pages(Checks, 3)
        Assert.Equal(2, First.Length)
        Assert.Equal(2, Pages(Checks, 3).Length)
    End Sub

    <Fact>
    Public Sub AllEmployeesStillPrintsEveryCheckOnceACheckIsRecorded()
        Dim Checks As PayChecks = OpenWithChecks(2, 1)
        ' Number 5000 matches neither of the seeded numbers, 1001 and 2001.
        NewCheck(Checks, "5000", "20")
        Answering(Sub() Checks.btnRecord.PerformClick())
        Assert.Equal(3, Checks.ListViewAll.Items.Count)
        ' The title, the header and the three checks, under names printed too light to count.
        Assert.Equal(5, InkedLines(Pages(Checks, 3)(0)))
    End Sub

    <Fact>
    Public Sub StateUnemploymentWagesListsEachPaidEmployee()
        Dim Checks As PayChecks = OpenWithChecks(3, 1)
        Assert.Equal(3, Checks.ListViewSummary.Items.Count)
        Dim First = Pages(Checks, 4)
        Assert.Equal(1, First.Length)
        ' The title, the header and three employees.
        Assert.Equal(5, InkedLines(First(0)))
    End Sub

    <Fact>
    Public Sub PrintScreenOpensThePrintDialogWithoutPrintToFile()
        Dim Checks As PayChecks = OpenWithChecks(1, 1)
        ' Cancel closes the print dialog without printing, and the setting is read afterwards.
        Answering(Sub() Checks.ToolStripButtonPrtScr.PerformClick(), "Cancel")
        Assert.False(Checks.PrintDialog1.AllowPrintToFile)
        Dim Screen As Main = EzWagez.My.MyProject.Forms.Main
        Answering(Sub() Screen.PrintToolStripButton.PerformClick(), "Cancel")
        Assert.False(Screen.PrintDialog1.AllowPrintToFile)
    End Sub
End Class
