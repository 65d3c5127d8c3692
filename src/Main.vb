''' <summary>
''' Builds a monthly loan amortization schedule and a monthly cash-flow summary from the form's text
''' boxes. Calculate first checks that an amount is entered. It then runs Fill1, which rebuilds the
''' "Amort" table in DataSet1 month by month through AddRow1 and sets MonthlyPayment, and after that
''' Totals, which reads MonthlyPayment back, so the two must run in that order. Inputs are converted
''' implicitly from text, so a non-numeric entry raises an error that the Calculate handler reports.
''' </summary>
Public Class Main

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Starts the shell handler for this address each time the form closes, including a close
        ' through ButtonClose.
        System.Diagnostics.Process.Start("http://www.calc-publisher.example") 'note: incl http://
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalculate.Click
        ' Fill1 rethrows its errors, so failures in either step reach this Catch and show one
        ' generic message.
        Try
            If Amount1.Text <> "" Then
                Fill1()
                Totals()
            Else
                MsgBox("Missing Data")
            End If
        Catch
            MsgBox("Invalid or Missing Data")
        End Try
    End Sub

    Private Sub ButtonPrintA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintA.Click
        DataTools.PrintMe(DataGridView1, "Amortization", False)
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        FormPrinter.PrintForm(Me, 600, 450)
    End Sub

    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        About.Show()
    End Sub

    'Fill Amortization 1
    Sub Fill1()
        Try
            Dim Bal As Double
            Dim PM As Double
            Dim Rate As Double

            Dim Row As Long

            '1 Fill Variables
            DataSet1.Clear()

            Bal = Amount1.Text
            ' Rate is the monthly rate as a fraction: an entry of 6 gives 6/100/12 = 0.005, and
            ' the Pmt calls pass it scaled back by 100.
            Rate = Interest1.Text / 100 / 12
            PM = Pmt(Term1.Text * 12, Rate * 100, -1 * Bal, 0)

            Call AddRow1(0, 0, 0, 0, Bal)

            ' The bound is evaluated once on entry: a 30-year term gives 360 months.
            For Row = 1 To (Term1.Text * 12)

            ' Change Interest
            If ChangeInterest.Checked = True Then
                ' At month InterestYear*12 the payment is recomputed over the months left,
                ' counting this one: for a 30-year term and year 5, that is row 60 with 301
                ' months.
                If Row = InterestYear.Text * 12 Then
                    Rate = NewRate.Text / 100 / 12
                    PM = Pmt(Term1.Text * 12 - Row + 1, Rate * 100, -1 * Bal, 0)
                End If
            End If

            'Additional Principle
            If AdditionalPayment.Checked = True Then
                If Row = PaymentYear.Text * 12 Then
                    ' The extra principal is subtracted once, before that month's payment row is
                    ' written.
                    Bal = Bal - NewAmount.Text
                End If
            End If

            ' Interest Only
            If InterestOnly.Checked = True Then
                If Row = YearsInterestOnly1.Text * 12 Then
                    PM = Pmt(Term1.Text * 12 - Row, Rate * 100, -1 * Bal, 0)
                End If
            End If

            ' Once the balance drops below one payment the loop stops, and the remainder is paid
            ' with its month's interest in one final row.
            If Bal >= PM Then

                If InterestOnly.Checked = True Then
                    If Row <= YearsInterestOnly1.Text * 12 Then
                        ' The amount equals the interest and the balance is unchanged: 100000 at
                        ' 0.005 gives 500.
                        Call AddRow1(Row, Bal * Rate, 0, Bal * Rate, Bal)
                    Else
                        Call AddRow1(Row, PM, PM - Bal * Rate, Bal * Rate, Bal - (PM - Bal * Rate))
                        Bal = Bal - (PM - Bal * Rate)
                    End If
                Else
                    ' Principal is the payment minus this month's interest: with PM 600, Bal
                    ' 100000 and Rate 0.005, interest is 500, principal 100 and the new balance
                    ' 99900.
                    Call AddRow1(Row, PM, PM - Bal * Rate, Bal * Rate, Bal - (PM - Bal * Rate))
                    Bal = Bal - (PM - Bal * Rate)

                End If
            Else
                Exit For
            End If
            Next

            ' After Exit For, Row is the month that stopped the loop; after a full run it is
            ' Term*12+1. The final row pays the balance plus one month's interest.
            If Bal > 0 Then
                Call AddRow1(Row, Bal + Bal * Rate, Bal, Bal * Rate, 0)
            End If

            MonthlyPayment.Text = Format(Amort.Rows(1)(1), "Currency")
        Catch
            Throw
        End Try
    End Sub

    'Totals
    Sub Totals()
        ' Blank boxes are skipped; the others are converted and summed, so 1200 and 300 give 1500.
        Dim P As Double
        Dim M As Double

        P = 0
        If P1.Text <> "" Then
            P = P + P1.Text
        End If
        If P2.Text <> "" Then
            P = P + P2.Text
        End If
        If P3.Text <> "" Then
            P = P + P3.Text
        End If
        If P4.Text <> "" Then
            P = P + P4.Text
        End If
        If P5.Text <> "" Then
            P = P + P5.Text
        End If
        PTotal.Text = Format(P, "Currency")

        M = 0
        If M1.Text <> "" Then
            M = M + M1.Text
        End If
        If M2.Text <> "" Then
            M = M + M2.Text
        End If
        If M3.Text <> "" Then
            M = M + M3.Text
        End If
        If M4.Text <> "" Then
            M = M + M4.Text
        End If
        If M5.Text <> "" Then
            M = M + M5.Text
        End If
        MTotal.Text = Format(M, "Currency")

        ' Monthly Cash Flow

        MBalance.Text = Format(PTotal.Text - MonthlyPayment.Text - MTotal.Text, "")

    End Sub

    ''' <summary>
    ''' All money columns are stored as currency-formatted text, so the table holds display strings
    ''' rather than numbers.
    ''' </summary>
    Sub AddRow1(ByVal Payment As Long, ByVal Amount As Double, ByVal Principle As Double, ByVal Interest As Double, ByVal Balance As Double)
        Dim DRow As DataRow

        DRow = DataSet1.Tables("Amort").NewRow
        DRow("Payment") = Payment
        DRow("Amount") = Format(Amount, "Currency")
        DRow("Principle") = Format(Principle, "Currency")
        DRow("Interest") = Format(Interest, "Currency")
        DRow("Balance") = Format(Balance, "Currency")
        DataSet1.Tables("Amort").Rows.Add(DRow)
    End Sub

#Region "MISC"
    Private Sub Amount1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Amount1.Leave
        If Amount1.Text <> "" Then
            ' Fill1 later converts this currency-formatted text back into a number.
            Amount1.Text = Format(Amount1.Text, "Currency")
        End If
    End Sub

    Private Sub NewAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewAmount.Leave
        If NewAmount.Text <> "" Then
            NewAmount.Text = Format(NewAmount.Text, "Currency")
        End If
    End Sub
#End Region

    Private Sub ButtonInst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInst.Click
        Instructions.Show()
    End Sub
End Class
