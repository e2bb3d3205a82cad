' Shows the Form 941 summary for the quarter in QtrNo, with its figures worked out from
' curQtrTotals, and saves or deletes that quarter's row in the Forms941 table. Load fills the
' table and searches it by quarter. A row that already exists is shown with its editing buttons
' hidden and Record turned into Delete. Otherwise the binding source is handed to AddCurrentRow.
' Calculate941 fills every amount label, and the adjustment and deposit buttons rerun it after
' changing their labels.
Imports System.Drawing.Drawing2D
Public Class Form941

    ''' <summary>
    ''' Must be set before the form loads, because Load searches the Quarter column with it as text.
    ''' </summary>
    Public QtrNo As Integer

    Private Sub Form941_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the binding source along with the form.
        Forms941BindingSource.Dispose()
    End Sub

    Private Sub Form941_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Forms941TableAdapter.Fill(Me.EzWagezDataSet.Forms941)

            'Check to see if it already exists
            Dim ix As Long
            ' Find returns -1 when no row has this quarter, which sends control to the new-row
            ' branch.
            ix = Forms941BindingSource.Find("Quarter", QtrNo.ToString)
            If ix > -1 Then
                Forms941BindingSource.Position = ix
                ' A recorded quarter can't have its adjustments or deposits changed, and the one
                ' button left deletes it.
                btnAdj.Visible = False
                btnDeposits.Visible = False
                btnRecord.Text = "Delete"
            Else
                AddCurrentRow(Forms941BindingSource)
            End If
            Calculate941()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    Private Sub Calculate941()
        Try
            lblEmpCount.Text = curQtrTotals.NoEmployees
            lblWages.Text = Format(curQtrTotals.Gross + curQtrTotals.Tips, "###,##0.00")
            lblFed.Text = Format(curQtrTotals.Fed, "###,##0.00")
            lblTaxableSS.Text = Format(curQtrTotals.Gross, "###,##0.00")
            lblSSPerc.Text = "X " & curQtrTotals.SSPerc & " = "
            lblSSTax.Text = Format(curQtrTotals.Gross * curQtrTotals.SSPerc, "###,##0.00")
            lblTaxableTips.Text = Format(curQtrTotals.Tips, "###,##0.00")
            lblSSPerc2.Text = "X " & curQtrTotals.SSPerc & " = "
            lblTipsTax.Text = Format(curQtrTotals.Tips * curQtrTotals.SSPerc, "###,##0.00")
            lblTaxableMedicare.Text = Format(curQtrTotals.Gross + curQtrTotals.Tips, "###,##0.00")
            lblMedPerc.Text = "X " & curQtrTotals.MedPerc & " = "
            lblMedicareTax.Text = Format((curQtrTotals.Gross + curQtrTotals.Tips) * curQtrTotals.MedPerc, "###,##0.00")
            ' The totals are summed from the formatted label text, so each part is rounded to
            ' cents before it is added.
            lblTotSSMedTax.Text = Format(CDbl(lblSSTax.Text) + CDbl(lblTipsTax.Text) + CDbl(lblMedicareTax.Text), "###,##0.00")
            lblTaxesBeforeAdj.Text = Format(CDbl(lblFed.Text) + CDbl(lblTotSSMedTax.Text), "###,##0.00")
            ' An empty adjustment label counts as zero, and the label text is converted
            ' implicitly. For example, 1,200.00 before adjustment with an adjustment of 50 gives
            ' 1,150.00.
            lblTaxesAfterAdj.Text = Format(lblTaxesBeforeAdj.Text - IIf(lblAdj.Text = "", 0, lblAdj.Text), "###,##0.00")
            lblAEIC.Text = Format(curQtrTotals.AEIC, "###,##0.00")
            lblTaxAfterAEIC.Text = Format(lblTaxesAfterAdj.Text - lblAEIC.Text, "###,##0.00")

            ' A positive result is a balance due, and anything else is shown as an overpayment.
            ' For example, 1,150.00 of tax against 1,200 of deposits gives -50, which is shown as
            ' an overpayment of 50.00. Zero is shown as an overpayment of 0.00.
            Dim due As Double = lblTaxAfterAEIC.Text - IIf(lblDeposits.Text = "", 0, lblDeposits.Text)

            If due > 0 Then
                lblDue.Text = Format(due, "###,##0.00")
                lblOverpayment.Text = ""
            Else
                lblOverpayment.Text = Format(Math.Abs(due), "###,##0.00")
                lblDue.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAdj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdj.Click
        Try
            Dim val As String = InputBox("Adjustment amount:", "Modify Adjustments")
            ' A cancelled InputBox returns an empty string, which isn't numeric, so the label
            ' keeps its value and nothing is recalculated.
            If Not IsNumeric(val) Then
                Exit Sub
            Else
                ' Zero clears the label, and Calculate941 reads an empty label as zero.
                If val = 0 Then
                    lblAdj.Text = ""
                Else
                    lblAdj.Text = val
                End If

            End If
            Calculate941()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDeposits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposits.Click
        Try
            Dim val As String = InputBox("Deposits amount:", "Modify Deposits")
            If Not IsNumeric(val) Then
                Exit Sub
            Else
                ' As with the adjustment, zero empties the label so it counts as no deposits.
                If val = 0 Then
                    lblDeposits.Text = ""
                Else
                    lblDeposits.Text = val
                End If
            End If
            Calculate941()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecord.Click
        Try
            If btnRecord.Text = "Record" Then
                ' Validate commits any pending control edits before PullBoundValues reads the
                ' controls.
                Me.Validate()
                ' The quarter is stored explicitly so a later Load finds this row.
                Forms941BindingSource.Current("Quarter") = QtrNo.ToString
                PullBoundValues(Me)
                Forms941BindingSource.EndEdit()
                Forms941TableAdapter.Update(Me.EzWagezDataSet.Forms941)
                ' Hiding Record stops the same new row from being saved again while the form stays
                ' open.
                btnRecord.Visible = False
            Else
                If MsgBox("Are you sure that you want to delete" & vbCrLf & "the Form 941 for the " & Me.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' The removed row is deleted from the database by the Update below, and the
                    ' form then closes because it has no row left to show.
                    Forms941BindingSource.Remove(Forms941BindingSource.Current)
                    Forms941BindingSource.EndEdit()
                    Forms941TableAdapter.Update(Me.EzWagezDataSet.Forms941)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub Form941_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The gradient covers the whole form and is repainted on every Paint, and the brush is
        ' disposed after each fill.
        Dim r As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        Dim lineargradientbrush As New LinearGradientBrush(r, Color.SeaShell, Color.GhostWhite, LinearGradientMode.BackwardDiagonal)

        e.Graphics.FillRectangle(lineargradientbrush, r)
        lineargradientbrush.Dispose()

    End Sub

End Class
