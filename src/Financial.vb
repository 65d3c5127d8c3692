Option Strict Off
Option Explicit On

Module Financial

    ''' <summary>
    ''' Turns an annual effective rate in percent into the nominal percent compounded m times a
    ''' year. For example, APR 12.68 with m 12 gives about 12.
    ''' </summary>
    Public Function Im(ByVal APR As Double, ByVal m As Long) As Double
        Im = ((1 + APR / 100) ^ (1 / m) - 1) * m * 100
    End Function
    ''' <summary>
    ''' This is the inverse of Im. For example, I 12 with m 12 gives (1.01^12 - 1) * 100, about
    ''' 12.68.
    ''' </summary>
    Public Function Apr(ByVal I As Double, ByVal m As Long) As Double
        APR = ((1 + I / 100 / m) ^ m - 1) * 100
    End Function
    Public Function FVPmt(ByVal Payment As Double, ByVal N As Long, ByVal I As Double) As Double
        'where FVP is in the future value of a yearly annuity
        FVPmt = Payment * (((1 + I) ^ N - 1) / I)
    End Function
    Public Function PVPmt(ByVal Payment As Double, ByVal N As Long, ByVal I As Double) As Double
        'where PVP is in the present value of a yearly annuity
        PVPmt = Payment * ((1 - 1 / (1 + I) ^ N) / I)
    End Function
    Public Function Sn(ByVal N As Long, ByVal I As Double) As Double
        'Sn(I) returns the future value of $1 paid per period,
        'for N periods, at an interest rate of I
        Sn = ((1 + I) ^ N - 1) / I
    End Function
    ''' <summary>
    ''' For example, An(12, 0.01) is about 11.2551. I = 0 gives NaN.
    ''' </summary>
    Public Function An(ByVal N As Long, ByVal I As Double) As Double
        'An(I) returns the present value of $1 paid per period,
        'for N periods, at an interest rate of I
        An = (1 - (1 / (1 + I) ^ N)) / I
    End Function
    Public Function N(ByVal I As Double, ByVal PV As Double, ByVal Pmt As Double, ByVal FV As Double) As Double
        'N(I,PV,Pmt,FV) returns the number of payment periods of an annuity
        'based on periodic, constant payments and a constant interest rate
        'where I is the percent interest per period, PV is the present value,
        'Pmt is the constant amount paid each period, and FV is the future value
        'see page 135 in Mathematics with Applications by Orr, Ulman, Sandgren,
        'and Jacobs, published in 1983 by Bellamy and Associates, Inc.
        N = Math.Log((Pmt - FV * I / 100) / (Pmt + PV * I / 100)) / Math.Log(1 + I / 100)
    End Function

    Public Function I(ByVal N As Double, ByVal PV As Double, ByVal Pmt As Double, ByVal FV As Double) As Double
        'I(N,PV,Pmt,FV) returns the percent interest per period of
        'an annuity based on periodic, constant payments
        'where N is the number of payment periods, PV is the present value, Pmt
        'is the constant amount paid each period, and FV is the future value
        Dim X As Double
        Dim Y As Double
        ' When PV is nonzero only PV and Pmt enter, and Newton's method solves An(Y) = -PV/Pmt.
        ' Otherwise it solves Sn(Y) = -FV/Pmt.
        Dim i1 As Integer
        'initial Estimates of interest per period
        If PV <> 0 Then
            'For ordinary annuities, find initial estimate of interest AU per period
            X = -1 * PV / Pmt
            Y = (1 - (X / N) ^ 2) / X
            ' The loop always runs 101 steps, with no test for convergence.
            For i1 = 0 To 100
                Y = Y - (1 - (1 + Y) ^ -N - Y * X) / (N * (1 + Y) ^ (-N - 1) - X)
            Next i1
        Else
            'For single payment annuities, calculate interest AU per period
            X = -1 * FV / Pmt
            Y = ((X / N) ^ 2 - 1) / X
            For i1 = 0 To 100
                Y = Y - ((1 + Y) ^ N - 1 - Y * X) / (N * (1 + Y) ^ (N - 1) - X)
            Next i1
        End If
        I = Y * 100
    End Function
    Public Function PV(ByVal N As Double, ByVal I As Double, ByVal Pmt As Double, ByVal FV As Double) As Double
        'PV(N,I,Pmt,FV) returns the present value of an annuity based on
        'periodic, constant payments and a constant interest rate
        'wherer N is the number of payment periods, I is the percent
        'interest per period, Pmt is the constant amount paid each period,
        'and FV is the future value
        PV = -1 * (FV * (1 / (1 + I / 100) ^ (N)) + Pmt * An(CLng(N), I / 100))
    End Function
    Public Function Pmt(ByVal N As Double, ByVal I As Double, ByVal PV As Double, ByVal FV As Double) As Double
        'Pmt(N,I,PV) returns the payment amount of an annuity based on
        'periodic, constant payments and a constant interest rate
        'based on equation 37 on page 374 in Mathematics, A Practical Odyssey by
        'David B Johnson and Thomas A Mowry
        'where FV is ignored to give a PV that would pay off a loan with
        'regular payments in N payment periods at an I % interest
        Pmt = -1 * (PV / An(CLng(N), I / 100))
    End Function
    Public Function FV(ByVal N As Double, ByVal I As Double, ByVal PV As Double, ByVal Pmt As Double) As Double
        'FV(N,I,PV,Pmt) returns the future value of an annuity based on
        'periodic, constant payments and a constant interest rate
        'where N is the number of payment periods, I is the percent interest
        'per period, PV is the present value, and Pmt is the constant
        'amount paid each period
        FV = -1 * (PV * (1 + I / 100) ^ N + Pmt * Sn(CLng(N), I / 100))
    End Function

End Module
