''' <summary>
''' Needs the default printer to be the cups-pdf printer that stubs/cups-pdf-printer.sh sets up;
''' its PDFs land in $HOME/PDF.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintAmortizationPrintsEveryRowOverPages()
        ' Files already in the folder are recorded so that only the PDF from this print is read.
        Dim Folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim Before As New List(Of String)
        If Directory.Exists(Folder) Then Before.AddRange(Directory.GetFiles(Folder, "*.pdf"))

        Using F As Main = ShowMain()
            Calculate(F, "100000", "6", "30")
            ' ClickAndAccept answers the print dialog with OK, and the returned dialog's title
            ' shows that the print dialog was the one that opened.
            Assert.Equal("Print", ClickAndAccept(F.ButtonPrintA).Text)
        End Using

        Dim Text As String = Nothing
        ' Printing finishes outside this process, so the test polls once a second for up to 60
        ' seconds; a PDF that pdftotext cannot read yet gives Nothing and is tried again.
        For Wait As Integer = 1 To 60
            ' cups-pdf makes the folder with the first PDF.
            Dim Printed = If(Directory.Exists(Folder), Directory.GetFiles(Folder, "*.pdf"), {}).Except(Before)
            If Printed.Any Then Text = PdfText(Printed.First)
            If Text IsNot Nothing Then Exit For
            Threading.Thread.Sleep(1000)
        Next
        Assert.NotNull(Text)

        ' Runs of whitespace collapse to one space, so that the -layout column gaps match
        ' RowText's form.
        Dim Lines As String() = Text.Split(vbLf).Select(Function(L) Regex.Replace(L.Trim, "\s+", " ")).ToArray
        Assert.Contains("Amortization", Lines)
        Assert.Contains("# Pmt Interest Principle Balance", Lines)
        Assert.Contains("1 $599.55 $500.00 $99.55 $99,900.45", Lines)
        Assert.Contains("360 $599.55 $2.98 $596.57 $0.00", Lines)
        ' Each payment number from 0 to 360 must start exactly one line, so no row is lost or
        ' printed twice at a page break.
        For Payment As Integer = 0 To 360
            Assert.Single(Lines, Function(L) L.StartsWith(Payment & " $"))
        Next
        ' pdftotext ends each page with a form feed.
        Assert.True(Text.Count(Function(C) C = vbFormFeed) > 1)
    End Sub

    Private Shared Function PdfText(ByVal Pdf As String) As String
        Dim Info As New ProcessStartInfo("pdftotext", "-layout """ & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using P As Process = Process.Start(Info)
            Dim Output As String = P.StandardOutput.ReadToEnd
            P.WaitForExit()
            ' A nonzero exit code gives Nothing, which the polling loop treats as not printed yet.
            Return If(P.ExitCode = 0, Output, Nothing)
        End Using
    End Function

End Class
