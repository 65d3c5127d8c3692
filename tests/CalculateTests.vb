''' <summary>
''' Drives the main window the way a user would through the TestForms helpers, filling in the loan
''' fields and clicking Calculate, then checks the payment and cash labels and the amortization grid
''' rows as their formatted text. Each window test makes its own Main with ShowMain inside Using, so
''' no test sees another's grid or options. One test calls PV, FV, N and Pmt directly to check that
''' they agree with each other.
''' </summary>
Public Class CalculateTests

    <Fact>
    Public Sub PlainLoanPaysOffOverTheTerm()
        Using F As Main = ShowMain()
            Calculate(F, "100000", "6", "30")
            ' A second Calculate replaces the table rather than adding to it.
            Calculate(F, "100000", "6", "30")

            Assert.Equal("$599.55", F.MonthlyPayment.Text)
            ' Row 0 holds the opening balance, and rows 1 to 360 hold the 30 years of monthly
            ' payments.
            Assert.Equal(361, F.DataGridView1.Rows.Count)
            Assert.Equal("0 $0.00 $0.00 $0.00 $100,000.00", RowText(F, 0))
            ' At 6% a year the rate is 0.5% a month, so interest is 100,000 × 0.005 = 500.00,
            ' principal is 599.55 − 500.00 = 99.55, and the balance falls to 99,900.45.
            Assert.Equal("1 $599.55 $500.00 $99.55 $99,900.45", RowText(F, 1))
            Assert.Equal("360 $599.55 $2.98 $596.57 $0.00", LastRowText(F))
        End Using
    End Sub

    <Fact>
    Public Sub InterestOnlyForYearsThenPaysOffOverTheRest()
        Using F As Main = ShowMain()
            F.InterestOnly.Checked = True
            F.YearsInterestOnly1.Text = "5"
            Calculate(F, "$100,000.00", "6", "30")

            ' During the interest-only years the payment is only the monthly interest, 500.00, and
            ' the balance stays at 100,000 through row 60, which is 5 years of 12 months.
            Assert.Equal("$500.00", F.MonthlyPayment.Text)
            Assert.Equal("60 $500.00 $500.00 $0.00 $100,000.00", RowText(F, 60))
            ' From row 61 the whole balance is paid off over the remaining 25 years, so the
            ' payment rises to 644.30.
            Assert.Equal("61 $644.30 $500.00 $144.30 $99,855.70", RowText(F, 61))
            Assert.Equal("360 $644.30 $3.21 $641.10 $0.00", LastRowText(F))
        End Using
    End Sub

    <Fact>
    Public Sub ChangeInterestAtYearToRate()
        Using F As Main = ShowMain()
            F.ChangeInterest.Checked = True
            F.InterestYear.Text = "10"
            F.NewRate.Text = "8"
            Calculate(F, "100000", "6", "30")

            Assert.Equal("$599.55", F.MonthlyPayment.Text)
            Assert.Equal("119 $599.55 $420.23 $179.32 $83,865.95", RowText(F, 119))
            ' From row 120 interest is 83,865.95 × 0.08 / 12 = 559.11, and the payment is worked
            ' out again for the remaining months.
            Assert.Equal("120 $700.31 $559.11 $141.20 $83,724.74", RowText(F, 120))
            Assert.Equal("360 $700.31 $4.64 $695.67 $0.00", LastRowText(F))
        End Using
    End Sub

    <Fact>
    Public Sub AdditionalPaymentAtYearOfAmount()
        Using F As Main = ShowMain()
            F.AdditionalPayment.Checked = True
            F.PaymentYear.Text = "5"
            F.NewAmount.Text = "$10,000.00"
            Calculate(F, "100000", "6", "30")

            Assert.Equal("59 $599.55 $466.60 $132.95 $93,187.97", RowText(F, 59))
            ' The 10,000 comes off before row 60's interest: (93,187.97 − 10,000) × 0.005 =
            ' 415.94, so principal is 599.55 − 415.94 = 183.61, and the loan ends early at row 297
            ' with a smaller last payment.
            Assert.Equal("60 $599.55 $415.94 $183.61 $83,004.36", RowText(F, 60))
            Assert.Equal("297 $158.39 $0.79 $157.60 $0.00", LastRowText(F))
        End Using
    End Sub

    <Fact>
    Public Sub CashTotalsAndMonthlyBalance()
        Using F As Main = ShowMain()
            F.P1.Text = "1,000"
            F.P3.Text = "250.50"
            F.M2.Text = "$200.00"
            F.M5.Text = "100"
            Calculate(F, "100000", "6", "30")

            ' The P fields add to 1,000 + 250.50 = 1,250.50 and the M fields to 200 + 100 =
            ' 300.00, and the balance is 1,250.50 − 599.55 − 300.00 = 350.95. The fields accept
            ' commas and dollar signs.
            Assert.Equal("$1,250.50", F.PTotal.Text)
            Assert.Equal("$300.00", F.MTotal.Text)
            ' Cash + less the monthly payment less Cash -.
            Assert.Equal("350.95", F.MBalance.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TimeValueFunctionsShareOneSignConvention()
        ' A present value fed back to FV, or to N, with the same payment and rate gives back
        ' the future value and the number of periods.
        Dim Present As Double = PV(12, 1, -100, 500)
        ' The third argument of Assert.Equal is the number of decimal places that must agree.
        Assert.Equal(500, FV(12, 1, Present, -100), 6)
        Assert.Equal(12, N(1, Present, -100, 500), 6)
        Assert.Equal(12, N(1, 1000, Pmt(12, 1, 1000, 0), 0), 6)
    End Sub

    <Fact>
    Public Sub MissingOrInvalidDataIsReported()
        Using F As Main = ShowMain()
            F.Interest1.Text = "6"
            F.Term1.Text = "30"
            ' With Amount left empty, Calculate must refuse with this message and leave the grid
            ' empty.
            Assert.Equal("Missing Data", MessageText(ClickAndAccept(F.ButtonCalculate)))
            Assert.Equal(0, F.DataGridView1.Rows.Count)

            F.Amount1.Text = "100000"
            ' A cash field that is not a number gives a different message from a missing loan
            ' field.
            F.P1.Text = "abc"
            Assert.Equal("Invalid or Missing Data", MessageText(ClickAndAccept(F.ButtonCalculate)))
        End Using
    End Sub

End Class
