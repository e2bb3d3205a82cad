' Builds paginated print-preview reports from the form's grids and list views: one employee's
' payment history, every employee's checks grouped by employee, and a quarter's state unemployment
' wages. The toolbar click resets the shared row counters and rebuilds the shared fonts. It then
' attaches one PrintPage handler, chosen by the selected tab, and the preview dialog calls that
' handler once per page. Each handler draws a title and a header, then lays out fixed-width
' monospaced rows until the page's line budget is spent. It keeps its place in the form-level
' counters and sets HasMorePages until the source runs out. Tab Enter handlers show or hide the
' preview item, and a separate button prints the screen through a print dialog.
Imports System.Text.RegularExpressions
Imports System.Text
Imports System.Drawing.Printing


Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds a quarter's start and end dates, year, number and display title.
    ''' </summary>
    Public Structure aQtr
        Dim StartDate As Date
        Dim EndDate As Date
        Dim curYear As Integer
        Dim QtrNo As Integer
        Dim Title As String
    End Structure
    ''' <summary>
    ''' Hides the tooltip only when its Tag holds this control's name. sender.name is resolved
    ''' late-bound.
    ''' </summary>
    Private Sub TextBoxCheckNo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCheckNo.MouseEnter
        If ToolTip1.Tag = sender.name Then
            ToolTip1.Hide(sender)
        End If
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Try
            ' select which report to print
            Dim pd As Printing.PrintDocument
            ' count, GroupCount and GroupItemCount are form-level cursors that the page handlers
            ' advance across calls. They must start at zero here, or a new preview would resume
            ' where the last one stopped.
            count = 0 ' control # of rows in datagridviews
            GroupCount = 0
            GroupItemCount = 0

            ' Every page handler reads these font fields. Disposing the previous set before
            ' recreating it releases their GDI resources on each print.
            If TitleFont IsNot Nothing Then TitleFont.Dispose()
            If HeaderFont IsNot Nothing Then HeaderFont.Dispose()
            If GroupFont IsNot Nothing Then GroupFont.Dispose()
            If PrintFont IsNot Nothing Then PrintFont.Dispose()
            TitleFont = New Font("Century Gothic", 17, FontStyle.Regular)
            HeaderFont = New Font("Courier New", 11, FontStyle.Underline Or FontStyle.Bold)
            GroupFont = New Font("Century Gothic", 14, FontStyle.Italic Or FontStyle.Underline)
            PrintFont = New Font("Courier New", 11, FontStyle.Regular)

            pd = New Printing.PrintDocument

            ' Only tabs 0, 3 and 4 attach a PrintPage handler. The history report is landscape to
            ' fit its eleven columns, and the other two are portrait.
            Select Case TabControl1.SelectedIndex
                Case Is = 0
                    AddHandler pd.PrintPage, AddressOf Me.pd_PrintHistory
                    pd.DefaultPageSettings.Landscape = True
                    ' The name comes from the current employee row, so a row must be selected or
                    ' this line throws into the Catch.
                    pd.DocumentName = "Historical Payments for " & EmployeesBindingSource.Current("FormattedName")
                Case Is = 3
                    AddHandler pd.PrintPage, AddressOf Me.pd_PrintAllEmployees
                    pd.DefaultPageSettings.Landscape = False
                    pd.DocumentName = "Historical Payments for all Employees"
                Case Is = 4
                    AddHandler pd.PrintPage, AddressOf Me.pd_PrintSUTA
                    pd.DefaultPageSettings.Landscape = False
                    pd.DocumentName = "State Unemployment Wages for Qtr " & QtrToShow.QtrNo & ", " & QtrToShow.curYear
            End Select
            ' ShowDialog renders the document, which raises PrintPage again and again until a
            ' handler leaves HasMorePages false.
            PrintPreviewDialog1.Document = pd
            PrintPreviewDialog1.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Draws one page of WagesDataGridView rows. It starts at the row held in count and advances
    ''' it, so each call continues where the previous page ended.
    ''' </summary>
    Private Sub pd_PrintHistory(ByVal sender As Object, _
      ByVal ppea As Printing.PrintPageEventArgs)

        Dim yPos As Single
        Dim leftMargin As Single
        Dim topMargin As Single
        Dim LineCount, TotalLines As Single
        Dim sLine As String

        Dim stbLine As Text.StringBuilder
        LineCount = 0
        TotalLines = 0

        leftMargin = ppea.MarginBounds.Left
        ' A y coordinate, 15 below the page's top margin. With Top = 100, rows
        ' start at 115, the header sits at 95 and the title at 60.
        topMargin = ppea.MarginBounds.Top + 15
        sLine = Nothing

        ' TotalLines is the margin height divided by one row's height, and it keeps the fraction.
        ' For example, a height of 650 with rows 17 high gives about 38.2, so the loop draws rows
        ' for LineCount 0 through 38.
        Try

            ' Calculate the number of lines per page.
            TotalLines = ppea.MarginBounds.Height / _
               PrintFont.GetHeight(ppea.Graphics)

            sLine = "Historical Payments for " & EmployeesBindingSource.Current("FormattedName")
            ' The title sits 55 above topMargin and the header 20 above it, both over the first
            ' data row drawn at topMargin.
            ppea.Graphics.DrawString(sLine, TitleFont, Brushes.Black, _
                                     leftMargin + 10, topMargin - 55, _
                                     New StringFormat())


            ' print Header
            stbLine = New Text.StringBuilder
            sLine = stbLine.Append("Check# ").Append("  Date    ").Append("Hours ").Append("O/T ").Append("Gross Amt   ").Append("Tips    ").Append("Fed Tax   ").Append("SS Tax   ").Append("Med Tax   ").Append("AEIC   ").Append("Net Paid").ToString

            yPos = topMargin
            ppea.Graphics.DrawString(sLine, HeaderFont, Brushes.Black, leftMargin, _
               yPos - 20, New StringFormat())

            ' Loop thru datagridview 
            Do While LineCount < TotalLines

                ' count is checked before the grid is indexed, so the loop stops as soon as every
                ' row has been drawn.
                If count = WagesDataGridView.Rows.Count Then
                    Exit Do
                End If

                stbLine = New Text.StringBuilder
                sLine = ""
                ' Each cell is followed by (column width minus text length) spaces, using widths
                ' 7, 11, 5, 4, 11, 9, 10, 9, 9, 8 and 11. For example, check 1042 gets 3 spaces to
                ' fill 7. A value wider than its column makes the count negative, which throws and
                ' ends the page in the Catch. Alignment relies on PrintFont being monospaced.
                sLine = stbLine.Append(WagesDataGridView(0, count).Value).Append(" "c, 7 - WagesDataGridView(0, count).Value.ToString.Length).Append(Format(WagesDataGridView(1, count).Value, "MM/dd/yy")).Append(" "c, 11 - Format(WagesDataGridView(1, count).Value, "MM/dd/yy").Length).Append(WagesDataGridView(2, count).Value).Append(" "c, 5 - WagesDataGridView(2, count).Value.ToString.Length).Append(WagesDataGridView(3, count).Value).Append(" "c, 4 - WagesDataGridView(3, count).Value.ToString.Length).Append(FormatCurrency(WagesDataGridView(4, count).Value)).Append(" "c, 11 - FormatCurrency(WagesDataGridView(4, count).Value).ToString.Length).Append(FormatCurrency(WagesDataGridView(5, count).Value)).Append(" "c, 9 - FormatCurrency(WagesDataGridView(5, count).Value).ToString.Length).Append(FormatCurrency(WagesDataGridView(6, count).Value)).Append(" "c, 10 - FormatCurrency(WagesDataGridView(6, count).Value).ToString.Length).Append(FormatCurrency(WagesDataGridView(7, count).Value)).Append(" "c, 9 - FormatCurrency(WagesDataGridView(7, count).Value).ToString.Length).Append(FormatCurrency(WagesDataGridView(8, count).Value)).Append(" "c, 9 - FormatCurrency(WagesDataGridView(8, count).Value).ToString.Length).Append(FormatCurrency(WagesDataGridView(9, count).Value)).Append(" "c, 8 - FormatCurrency(WagesDataGridView(9, count).Value).ToString.Length).Append(FormatCurrency(WagesDataGridView(10, count).Value)).Append(" "c, 11 - FormatCurrency(WagesDataGridView(10, count).Value).ToString.Length).ToString

                ' Rows are placed by LineCount, so row n lands at topMargin plus n times the line
                ' height.
                yPos = topMargin + LineCount * PrintFont.GetHeight(ppea.Graphics)
                ppea.Graphics.DrawString(sLine, PrintFont, System.Drawing.Brushes.Black, leftMargin, _
                    yPos, New StringFormat())

                count += 1
                LineCount += 1

            Loop

            ' At the end, count goes back to zero so that printing again from the preview starts
            ' at the first row. Otherwise HasMorePages requests another call, which resumes at
            ' count.
            If count >= WagesDataGridView.Rows.Count Then
                ppea.HasMorePages = False

                count = 0

            Else
                ' Set the count back to zero.
                LineCount = 0

                ' Tell the PrintDocument object that there are more pages.
                ppea.HasMorePages = True
            End If

        Catch ex As Exception

            ' HasMorePages is still false after an exception, so printing stops after this page.
            MsgBox("pd_PrintHistory " & ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Prints every ListViewAll item grouped by employee, using three cursors that persist across
    ''' pages. count tracks items printed overall, GroupCount the current group, and GroupItemCount
    ''' the position inside that group.
    ''' </summary>
    Private Sub pd_PrintAllEmployees(ByVal sender As Object, _
      ByVal ppea As Printing.PrintPageEventArgs)

        Dim yPos As Single
        Dim leftMargin As Single
        Dim topMargin As Single
        Dim LineCount, TotalLines As Single
        Dim sLine As String

        Dim stbLine As Text.StringBuilder
        ' These widths are Single and are converted to the Integer repeat count in Append. The row
        ' adds 2 to GrossAmountLen and takes 2 from TipAmountLen and 1 from NetAmountLen, giving
        ' columns of 12, 9 and 10.
        Const PayPeriodLen As Single = 10
        Const CheckDateLen As Single = 10
        Const GrossAmountLen As Single = 10
        Const TipAmountLen As Single = 11
        Const NetAmountLen As Single = 11
        LineCount = 0
        TotalLines = 0

        leftMargin = ppea.MarginBounds.Left
        topMargin = ppea.MarginBounds.Top + 15
        sLine = Nothing

        Try

            ' Calculate the number of lines per page.
            TotalLines = ppea.MarginBounds.Height / _
               PrintFont.GetHeight(ppea.Graphics)

            sLine = "Historical Payments for all Employees"
            ppea.Graphics.DrawString(sLine, TitleFont, Brushes.Black, _
                                     leftMargin + 10, topMargin - 55, _
                                     New StringFormat())


            ' print Header
            stbLine = New Text.StringBuilder
            sLine = stbLine.Append("Check#  ").Append("Period  ").Append("Check Date ").Append("Gross Amt   ").Append("Tips     ").Append("Net Amt").ToString

            yPos = topMargin
            ppea.Graphics.DrawString(sLine, HeaderFont, Brushes.Black, leftMargin, _
               yPos - 20, New StringFormat())

            ' Loop thru Lisview print Checks for Each Employee
            Do While LineCount < TotalLines

                ' count is zero only before the first row, so the first group's heading is drawn
                ' once, at the top of the first page.
                If count = 0 Then

                    ' Print Header
                    sLine = ListViewAll.Groups(GroupCount).Header
                    yPos = topMargin + LineCount * PrintFont.GetHeight(ppea.Graphics)
                    ' The heading is wrapped in line breaks and drawn in the larger GroupFont, so
                    ' it reserves three row heights.
                    ppea.Graphics.DrawString(vbCrLf & sLine & vbCrLf, GroupFont, System.Drawing.Brushes.CadetBlue, leftMargin, _
                    yPos, New StringFormat())
                    LineCount += 3
                End If

                ' Groups(0).ListView is the owning list view, so this compares against the total
                ' item count across all groups.
                If count = ListViewAll.Groups(0).ListView.Items.Count Then Exit Do

                ' Test for end of Group
                If GroupItemCount = ListViewAll.Groups(GroupCount).Items.Count Then
                    ' Once the current group is used up, the next group's heading is drawn and the
                    ' cursors move to its first item. For example, with groups of 2 and 3 items,
                    ' GroupItemCount reaches 2 after the second row, so group 1's heading comes
                    ' before its first row.
                    sLine = ListViewAll.Groups(GroupCount + 1).Header
                    yPos = topMargin + LineCount * PrintFont.GetHeight(ppea.Graphics)
                    ppea.Graphics.DrawString(vbCrLf & sLine & vbCrLf, GroupFont, System.Drawing.Brushes.CadetBlue, leftMargin, _
                    yPos, New StringFormat())
                    LineCount += 3
                    GroupCount += 1
                    GroupItemCount = 0
                End If

                stbLine = New Text.StringBuilder
                sLine = ""
                ' The check number is padded to 7, followed by the period, check date, gross, tips
                ' and net as already-formatted sub-item text. For example, a gross of "$1,234.56"
                ' (9 characters) gets 3 spaces to fill 12.
                sLine = stbLine.Append(ListViewAll.Groups(GroupCount).Items(GroupItemCount).Text).Append(" "c, 7 - ListViewAll.Groups(GroupCount).Items(GroupItemCount).Text.Length).Append(ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(1).Text).Append(" "c, PayPeriodLen - ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(1).Text.Length).Append(ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(2).Text).Append(" "c, CheckDateLen - ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(2).Text.Length).Append(ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(3).Text).Append(" "c, GrossAmountLen + 2 - ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(3).Text.Length).Append(ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(4).Text).Append(" "c, TipAmountLen - 2 - ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(4).Text.Length).Append(ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(5).Text).Append(" "c, NetAmountLen - 1 - ListViewAll.Groups(GroupCount).Items(GroupItemCount).SubItems(5).Text.Length).ToString

                yPos = topMargin + LineCount * PrintFont.GetHeight(ppea.Graphics)
                ppea.Graphics.DrawString(sLine, PrintFont, System.Drawing.Brushes.Black, leftMargin, _
                    yPos, New StringFormat())
                ' All three counters advance together, so count keeps the overall position used by
                ' the end test.
                count += 1
                GroupItemCount += 1
                LineCount += 1

            Loop

            ' On completion all three cursors reset, so the report can be printed again from the
            ' preview.
            If count >= ListViewAll.Items.Count Then
                ppea.HasMorePages = False

                count = 0
                GroupCount = 0
                GroupItemCount = 0

            Else
                ' Set the count back to zero.
                LineCount = 0

                ' Tell the PrintDocument object that there are more pages.
                ppea.HasMorePages = True
            End If

        Catch ex As Exception

            MsgBox("pd_PrintAllEmployees " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Prints the quarterly unemployment summary from ListViewSummary, one employee per row,
    ''' resuming at count on each page.
    ''' </summary>
    Private Sub pd_PrintSUTA(ByVal sender As Object, _
      ByVal ppea As Printing.PrintPageEventArgs)

        Dim yPos As Single
        Dim leftMargin As Single
        Dim topMargin As Single
        Dim LineCount, TotalLines As Single
        Dim sLine As String

        Dim stbLine As Text.StringBuilder
        LineCount = 0
        TotalLines = 0

        leftMargin = ppea.MarginBounds.Left
        topMargin = ppea.MarginBounds.Top + 15
        sLine = Nothing

        Try

            ' Calculate the number of lines per page.
            TotalLines = ppea.MarginBounds.Height / _
               PrintFont.GetHeight(ppea.Graphics)

            sLine = "State Unemployment Wages for Qtr " & QtrToShow.QtrNo & ", " & QtrToShow.curYear
            ppea.Graphics.DrawString(sLine, TitleFont, Brushes.Black, _
                                     leftMargin + 10, topMargin - 55, _
                                     New StringFormat())


            ' print Header
            stbLine = New Text.StringBuilder
            sLine = stbLine.Append("  SSN          ").Append("Employee (First Middle Last)          ").Append("Gross Wages").ToString


            yPos = topMargin
            ppea.Graphics.DrawString(sLine, HeaderFont, Brushes.Black, leftMargin, _
               yPos - 20, New StringFormat())

            ' Loop thru listview
            Do While LineCount < TotalLines

                If count = ListViewSummary.Items.Count Then Exit Do

                stbLine = New Text.StringBuilder
                ' The name joins sub-items 3, 2 and 1 in that order, and an empty sub-item 2 still
                ' adds a space. So "Ann", "" and "Lee" give "Ann  Lee", while a middle "B" gives
                ' "Ann B Lee".
                Dim Name As String = Trim(ListViewSummary.Items(count).SubItems(3).Text) & IIf(ListViewSummary.Items(count).SubItems(2).Text = "", " ", " " & ListViewSummary.Items(count).SubItems(2).Text) & " " & Trim(ListViewSummary.Items(count).SubItems(1).Text)
                sLine = ""
                ' The SSN is padded to 15 and the name to 38, matching the widths of the two
                ' header labels above. The gross wages text ends the row unpadded.
                sLine = stbLine.Append(ListViewSummary.Items(count).Text).Append(" "c, 15 - ListViewSummary.Items(count).Text.Length).Append(Name).Append(" "c, 38 - Name.Length).Append(ListViewSummary.Items(count).SubItems(4).Text).ToString

                yPos = topMargin + LineCount * PrintFont.GetHeight(ppea.Graphics)
                ppea.Graphics.DrawString(sLine, PrintFont, System.Drawing.Brushes.Black, leftMargin, _
                    yPos, New StringFormat())
                count += 1
                LineCount += 1

            Loop

            ' Resets count once every summary item is printed; otherwise it asks for another page
            ' that resumes at count.
            If count >= ListViewSummary.Items.Count Then
                ppea.HasMorePages = False

                count = 0

            Else
                ' Set the count back to zero.
                LineCount = 0

                ' Tell the PrintDocument object that there are more pages.
                ppea.HasMorePages = True
            End If

        Catch ex As Exception

            MsgBox("pd_PrintSUTA " & ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Offers a printer choice with print-to-file hidden, and calls PrintScreen with the chosen
    ''' settings only when the dialog returns OK.
    ''' </summary>
    Private Sub ToolStripButtonPrtScr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrtScr.Click

        Try
            With PrintDialog1
                .AllowPrintToFile = False        ' Hide "Print to file" option

                If .ShowDialog = DialogResult.OK Then
                    PrintScreen(.PrinterSettings) ' Send the image to the printer
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The history, SUTA and all-employees tabs show the preview item on Enter; the two totals tabs
    ''' hide it.
    ''' </summary>
    Private Sub TabHistory_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabHistory.Enter
        ToolStripPrintPreview.Visible = True
    End Sub

    Private Sub TabSUTA_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabSUTA.Enter
        ToolStripPrintPreview.Visible = True
    End Sub

    Private Sub TabAllEmployees_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabAllEmployees.Enter
        ToolStripPrintPreview.Visible = True
    End Sub

    Private Sub TabEmployeeTotals_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabEmployeeTotals.Enter
        ToolStripPrintPreview.Visible = False
    End Sub

    Private Sub TabCompanyTotals_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabCompanyTotals.Enter
        ToolStripPrintPreview.Visible = False
    End Sub

    Private Sub ToolStripButtonPurge_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPurge.Click
        Purge()
    End Sub
End Class
