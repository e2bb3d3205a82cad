' Computes the withholding for one paycheck on this form from the gross and tips boxes and the
' current employee row. The employee's pay period and filing status pick one bracket table. That
' table is loaded from the database and filtered down to the bracket holding taxable pay, while
' the AEIC binding source is moved to the row named for the same period and status. Earlier wage
' rows are summed so Social Security and the AEIC payment can stop at their caps. Results go to
' the labels and AEIC box, the federal figure is written back into the current wages row, and
' recording is enabled only after a run that throws nothing.
Partial Public Class PayChecks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the employee, allowance, wage and AEIC binding sources, which must already be
    ''' positioned and filled. Any exception in the body is caught at the end and shown as a
    ''' message, leaving the outputs from any prior run and the record button as they were.
    ''' </summary>
    Private Sub CheckCalculate()

        ' SourceBS is bound below to whichever bracket table the branch selects; its Current row
        ' supplies Minimum, MinDue and Percentage for the federal amount.
        Dim SourceBS As New BindingSource
        Dim Gross As Double
        Dim PayFreq As Object
        Dim Tips As Double
        Dim AllowPayPeriod As Double
        Dim AllowFedTax As Double
        Dim Times As Integer
        Dim SumEarning As Double
        Dim SingleTA As EzWagezDataSetTableAdapters.SingleDailyTableAdapter
        Dim MarriedTA As EzWagezDataSetTableAdapters.MarriedDailyTableAdapter
        Dim SingleWeekTA As EzWagezDataSetTableAdapters.SingleWeeklyTableAdapter
        Dim MarriedWeekTA As EzWagezDataSetTableAdapters.MarriedWeeklyTableAdapter
        Dim SingleBiweekTA As EzWagezDataSetTableAdapters.SingleBiWeeklyTableAdapter
        Dim MarriedBiweekTA As EzWagezDataSetTableAdapters.MarriedBiWeeklyTableAdapter
        Dim SingleSemimonthlyTA As EzWagezDataSetTableAdapters.SingleSemiMonthlyTableAdapter
        Dim MarriedSemimonthlyTA As EzWagezDataSetTableAdapters.MarriedSemiMonthlyTableAdapter
        Dim SingleMonthlyTA As EzWagezDataSetTableAdapters.SingleMonthlyTableAdapter
        Dim MarriedMonthlyTA As EzWagezDataSetTableAdapters.MarriedMonthlyTableAdapter
        Dim SingleCap As Double
        Dim SSDifference As Double
        Dim DifferenceTaxed As Double
        Dim DifferencePaid As Double
        Dim AEICAmount As Double
        Dim SSAmount As Double
        Dim MedicareAmount As Double
        Dim AEICTA As EzWagezDataSetTableAdapters.AEICPercTableAdapter
        Dim AEICBS As BindingSource
        Dim GrossSum As Double
        Try
            ' Blank boxes are written back as "0" so CDbl succeeds and the form shows what was
            ' used; text that is not a number still makes CDbl throw into the catch below.
            If GrossTextBox.Text = "" Then
                GrossTextBox.Text = "0"
            End If
            If TipsTextBox.Text = "" Then
                TipsTextBox.Text = "0"
            End If

            Gross = CDbl(GrossTextBox.Text)
            Tips = CDbl(TipsTextBox.Text)

            ' With nothing earned the sub leaves before touching any table, so outputs and the
            ' record button stay unchanged.
            If Gross + Tips = 0 Then
                MsgBox("Nothing to Calculate", MsgBoxStyle.Information, "PayChecks")
                Exit Sub
            End If
            ' Only the five values Daily, Weekly, Biweekly, Semimonthly and Monthly select a
            ' table; any other value skips all branches, leaving AllowPayPeriod at 0 so the
            ' federal amount below comes out 0.
            PayFreq = EmployeesBindingSource.Current("PayPeriod")
            If PayFreq = "Daily" Then
                ' Any filing status other than exactly "Single" falls into the married table.
                If EmployeesBindingSource.Current("FilingStatus") = "Single" Then

                    ' The AEIC row is chosen by name now but only read further down, after the
                    ' earlier earnings total is known.
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Daily Single")
                    End If
                    SingleTA = New EzWagezDataSetTableAdapters.SingleDailyTableAdapter
                    ' Fill reloads the whole table from the database on every calculation, so
                    ' edits to bracket rows show up on the next run.
                    SingleTA.Fill(EzWagezDataSet.SingleDaily)

                    ' The per-period allowance amount times the employee's allowance count is
                    ' subtracted from gross plus tips. Example: a Daily allowance of 15 with 2
                    ' allowances gives 30, so gross 200 and tips 10 leave 180 as taxable pay.
                    AllowFedTax = AllowanceBindingSource(0)("Daily") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    ' A fresh BindingSource over the whole dataset; setting DataMember selects the
                    ' one table this branch just filled.
                    With SourceBS
                        .DataSource = EzWagezDataSet
                        .DataMember = "SingleDaily"
                        ' The filter keeps rows whose Minimum to Maximum range contains the
                        ' taxable pay, both ends inclusive; for 180 it reads "Minimum<=180 And
                        ' Maximum>=180".
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        ' When no bracket covers the amount, the filter is dropped and the last
                        ' row in the table's order is used, so pay above every listed Maximum, or
                        ' below every Minimum, is taxed on that last bracket.
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()

                        End If
                    End With

                Else
                    ' The married branch mirrors the single one, but the AEIC row also depends on
                    ' whether both spouses filed a certificate.
                    MarriedTA = New EzWagezDataSetTableAdapters.MarriedDailyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        If CBool(EmployeesBindingSource.Current("BothSpousesFilingCert")) Then
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Daily Married Both Spouses Filing")
                        Else
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Daily Married")
                        End If
                    End If
                    MarriedTA.Fill(EzWagezDataSet.MarriedDaily)
                    AllowFedTax = AllowanceBindingSource(0)("Daily") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS
                        .DataSource = EzWagezDataSet
                        .DataMember = "MarriedDaily"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With

                End If

            ElseIf PayFreq = "Weekly" Then
                If EmployeesBindingSource.Current("FilingStatus") = "Single" Then
                    SingleWeekTA = New EzWagezDataSetTableAdapters.SingleWeeklyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Weekly Single")
                    End If
                    SingleWeekTA.Fill(EzWagezDataSet.SingleWeekly)

                    ' Same allowance and bracket lookup as the daily branch, using the weekly
                    ' allowance column and the weekly tables.
                    AllowFedTax = AllowanceBindingSource(0)("weekly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "Singleweekly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With
                Else
                    MarriedWeekTA = New EzWagezDataSetTableAdapters.MarriedWeeklyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        If CBool(EmployeesBindingSource.Current("BothSpousesFilingCert")) Then
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Weekly Married Both Spouses Filing")
                        Else
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Weekly Married")
                        End If

                    End If
                    MarriedWeekTA.Fill(EzWagezDataSet.MarriedWeekly)
                    AllowFedTax = AllowanceBindingSource(0)("weekly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "Marriedweekly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With

                End If

            ElseIf PayFreq = "Biweekly" Then

                If EmployeesBindingSource.Current("FilingStatus") = "Single" Then
                    SingleBiweekTA = New EzWagezDataSetTableAdapters.SingleBiWeeklyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Biweekly Single")
                    End If
                    SingleBiweekTA.Fill(EzWagezDataSet.SingleBiWeekly)

                    ' Only row 0 of AllowanceBindingSource is ever read, for the allowance of
                    ' every period and for the SSCap, SS and Medicare values further down.
                    AllowFedTax = AllowanceBindingSource(0)("Biweekly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax
                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "SingleBiweekly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With

                Else
                    MarriedBiweekTA = New EzWagezDataSetTableAdapters.MarriedBiWeeklyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        If CBool(EmployeesBindingSource.Current("BothSpousesFilingCert")) Then
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Biweekly Married Both Spouses Filing")
                        Else
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Biweekly Married")
                        End If
                    End If
                    MarriedBiweekTA.Fill(EzWagezDataSet.MarriedBiWeekly)
                    AllowFedTax = AllowanceBindingSource(0)("Biweekly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "MarriedBiweekly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With
                End If

            ElseIf PayFreq = "Semimonthly" Then
                If EmployeesBindingSource.Current("FilingStatus") = "Single" Then
                    SingleSemimonthlyTA = New EzWagezDataSetTableAdapters.SingleSemiMonthlyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Semimonthly Single")
                    End If
                    SingleSemimonthlyTA.Fill(EzWagezDataSet.SingleSemiMonthly)
                    AllowFedTax = AllowanceBindingSource(0)("Semimonthly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "SingleSemimonthly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With

                Else
                    MarriedSemimonthlyTA = New EzWagezDataSetTableAdapters.MarriedSemiMonthlyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        If CBool(EmployeesBindingSource.Current("BothSpousesFilingCert")) Then
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", _
                                                                                "Semimonthly Married Both Spouses Filing")

                        Else
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", _
                                                                                "Semimonthly Married")
                        End If

                    End If
                    MarriedSemimonthlyTA.Fill(EzWagezDataSet.MarriedSemiMonthly)
                    AllowFedTax = AllowanceBindingSource(0)("Semimonthly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "MarriedSemimonthly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With

                End If
            ElseIf PayFreq = "Monthly" Then
                If EmployeesBindingSource.Current("FilingStatus") = "Single" Then
                    SingleMonthlyTA = New EzWagezDataSetTableAdapters.SingleMonthlyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Monthly Single")
                    End If
                    SingleMonthlyTA.Fill(EzWagezDataSet.SingleMonthly)
                    AllowFedTax = AllowanceBindingSource(0)("Monthly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "SingleMonthly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With
                Else
                    MarriedMonthlyTA = New EzWagezDataSetTableAdapters.MarriedMonthlyTableAdapter
                    If CBool(EmployeesBindingSource.Current("AEIC")) Then
                        If CBool(EmployeesBindingSource.Current("BothSpousesFilingCert")) Then
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Monthly Married Both Spouses Filing")
                        Else
                            AEICBindingSource.Position = AEICBindingSource.Find("TableName", "Monthly Married")
                        End If

                    End If
                    MarriedMonthlyTA.Fill(EzWagezDataSet.MarriedMonthly)
                    AllowFedTax = AllowanceBindingSource(0)("Monthly") * EmployeesBindingSource.Current("Allowances")
                    AllowPayPeriod = Gross + Tips - AllowFedTax

                    With SourceBS

                        .DataSource = EzWagezDataSet
                        .DataMember = "MarriedMonthly"
                        .Filter = "Minimum<=" & CStr(AllowPayPeriod) & " And Maximum>=" & CStr(AllowPayPeriod)
                        If .Count = 0 Then
                            .RemoveFilter()
                            .RemoveFilter()
                            .MoveLast()
                        End If
                    End With
                End If
            End If
            ' Taxable pay of zero or less means no federal withholding. Otherwise the amount is
            ' the bracket's MinDue plus Percentage times the amount over its Minimum. Percentage
            ' is used as a plain multiplier here, unlike the SS and Medicare rates divided by 100
            ' below. Example: MinDue 10, Minimum 150, Percentage 0.15 and taxable 180 give 10 + 30
            ' × 0.15 = 14.50.
            If AllowPayPeriod > 0 Then
                DifferenceTaxed = SourceBS.Current("MinDue") + (AllowPayPeriod - SourceBS.Current("Minimum")) * SourceBS.Current("Percentage")
            Else
                DifferenceTaxed = 0
            End If

            ' Adds gross and tips of every wage row except the last; with fewer than two rows the
            ' loop runs zero times and SumEarning stays 0. This prior total drives both cap checks
            ' below.
            For Times = 0 To WagesBindingSource.Count - 2
                SumEarning = SumEarning + WagesBindingSource(Times)("Gross") + WagesBindingSource(Times)("Tips")
            Next Times

            ' AEIC applies only when the employee flag is true; otherwise the amount is 0.
            If CBool(EmployeesBindingSource.Current("AEIC")) Then
                AEICTA = New EzWagezDataSetTableAdapters.AEICPercTableAdapter
                ' The AEICPerc table is read only from its first row, for the caps and the two
                ' percentages. The per-bracket Amount1, Amount2 and PaymentAmt come from the AEIC
                ' binding source row chosen earlier.
                AEICTA.Fill(EzWagezDataSet.AEICPerc)
                AEICBS = New BindingSource
                AEICBS.DataSource = EzWagezDataSet
                AEICBS.DataMember = "AEICPerc"

                If EmployeesBindingSource.Current("FilingStatus") = "Married Filing Jointly" Then
                    ' don't add married filing seperatly because some women dont take the husband's
                    SingleCap = AEICBS(0)("MarriedCap")
                Else
                    SingleCap = AEICBS(0)("SingleCap")

                End If

                ' Once earlier earnings already exceed the cap, no AEIC is paid; if this check
                ' crosses the cap, only the part of this check below the cap counts. Example: cap
                ' 1000, prior 900 and gross plus tips 200 give DifferencePaid 100 and GrossSum
                ' 100.
                If SingleCap < SumEarning Then
                    AEICAmount = 0

                Else

                    If SingleCap < SumEarning + Gross + Tips Then
                        DifferencePaid = (Gross + Tips + SumEarning - SingleCap)
                        GrossSum = Gross + Tips - DifferencePaid
                    Else

                        GrossSum = Gross + Tips

                    End If

                    ' There are three tiers on GrossSum. Up to Amount1 the payment is Perc1
                    ' percent of pay, and between Amount1 and Amount2 it is the flat PaymentAmt.
                    ' Above Amount2, PaymentAmt is reduced by Perc2 percent of the excess.
                    ' Example: PaymentAmt 5, Perc2 10, Amount2 300 and GrossSum 340 give 5 - 0.1 ×
                    ' 40 = 1.
                    If GrossSum > AEICBindingSource.Current("Amount2") Then ' Not <= because the benefit is never reduced until amount2 and the upper rechead before the next benefit meaning the rate and percent are the same as the amount1
                        AEICAmount = AEICBindingSource.Current("PaymentAmt") - (AEICBS(0)("Perc2") / 100) * (GrossSum - AEICBindingSource.Current("Amount2"))
                    Else
                        If GrossSum > AEICBindingSource.Current("Amount1") Then
                            AEICAmount = CDbl(AEICBindingSource.Current("PaymentAmt"))
                        Else
                            AEICAmount = (AEICBS(0)("Perc1") * GrossSum) / 100
                        End If

                        If AEICAmount < 0 Then
                            AEICAmount = 0
                        End If
                    End If
                End If

                ' The adapter and binding source are local to this run and disposed once the
                ' amount is known.
                AEICTA.Dispose()
                AEICBS.Dispose()

                ' The reduction above Amount2 can drive the amount negative for high pay, and this
                ' clamp holds it at 0 in that path too.
                If AEICAmount < 0 Then
                    AEICAmount = 0
                End If
            Else
                AEICAmount = 0
            End If

            ' Social Security follows the same cap logic as AEIC, using SSCap from the allowance
            ' row and the SS rate as a percent. Example: SSCap 1000, prior 900 and 200 this check
            ' tax only 100, so an SS of 6.2 gives 6.20.
            If AllowanceBindingSource(0)("SSCap") < SumEarning Then
                SSAmount = 0
            Else
                If AllowanceBindingSource(0)("SSCap") < (SumEarning + Gross + Tips) Then
                    SSDifference = (Gross + Tips + SumEarning) - AllowanceBindingSource(0)("SSCap")
                    SSAmount = (Gross + Tips - SSDifference) * AllowanceBindingSource(0)("SS") / 100

                Else
                    SSAmount = ((AllowanceBindingSource(0)("SS")) / 100) * (Gross + Tips)

                End If
            End If


            ' Medicare has no cap here; it is the Medicare percent of the whole gross plus tips.
            MedicareAmount = ((AllowanceBindingSource(0)("Medicare")) / 100) * (Gross + Tips)

            ' FormatCurrency formats with the current culture's currency settings for display.
            lblFed2.Text = FormatCurrency(DifferenceTaxed)
            lblSS2.Text = FormatCurrency(SSAmount)
            lblMedicare2.Text = FormatCurrency(MedicareAmount)
            AEICTextBox.Text = FormatCurrency(AEICAmount)
            ' Net is Gross less the federal, Social Security and Medicare amounts; tips and the
            ' AEIC amount do not enter it.
            lblNet2.Text = FormatCurrency(Gross - DifferenceTaxed - SSAmount - MedicareAmount)

            With WagesBindingSource
                ' Only the federal amount is stored in the current wages row; the other figures
                ' exist only in the labels and the AEIC box.
                .Current("Fed") = DifferenceTaxed
            End With

            ' Reached only when every step above completed, so a failed calculation never enables
            ' recording.
            btnRecord.Enabled = True
        Catch ex As Exception
            ' Any failure, such as a non-numeric box, a missing column or a null field, ends up
            ' here with only its message shown.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
