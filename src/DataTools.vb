Option Strict Off
Option Explicit On

''' <summary>
''' Each PrintMe call replaces these shared objects, and PrintPage reads them.
''' </summary>
Module DataTools

    Public Grid As DataGridView
    Public PrintTitle As String
    Public NextRow As Integer
    WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Prints Title, the column headers and every row of TheGrid as the grid shows it, with the
    ''' title and headers on top of each page. Landscape True prints landscape, False portrait.
    ''' </summary>
    Public Sub PrintMe(ByVal TheGrid As DataGridView, ByVal Title As String, ByVal Landscape As Boolean)
        Grid = TheGrid
        PrintTitle = Title

        PrintDocument1 = New System.Drawing.Printing.PrintDocument
        PrintDocument1.DocumentName = Title
        Dim PrintDialog1 As New PrintDialog
        PrintDialog1.Document = PrintDocument1

        Try
            If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Return
            PrintDocument1.DefaultPageSettings.Landscape = Landscape
            PrintDocument1.Print()
        Catch ex As System.Drawing.Printing.InvalidPrinterException
            MsgBox("There are no printers installed")
        Catch exB As Exception
            MessageBox.Show(exB.ToString, "Print Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        NextRow = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim LineHeight As Single = Grid.Font.GetHeight(e.Graphics)
        Dim ColWidth As Single = e.MarginBounds.Width / Grid.Columns.Count
        Dim Y As Single = e.MarginBounds.Top
        Dim Col As Integer

        ' Mono's print graphics take display units as points (1/72 inch), not hundredths of an inch.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.ScaleTransform(0.72, 0.72)
        e.Graphics.DrawString(PrintTitle, Grid.Font, Brushes.Black, e.MarginBounds.Left, Y)
        Y = Y + LineHeight * 2
        For Col = 0 To Grid.Columns.Count - 1
            e.Graphics.DrawString(Grid.Columns(Col).HeaderText, Grid.Font, Brushes.Black, e.MarginBounds.Left + Col * ColWidth, Y)
        Next
        Y = Y + LineHeight

        ' A page takes rows while one more line fits above the bottom margin.
        Do While NextRow < Grid.Rows.Count AndAlso Y + LineHeight <= e.MarginBounds.Bottom
            For Col = 0 To Grid.Columns.Count - 1
                e.Graphics.DrawString(Grid.Rows(NextRow).Cells(Col).FormattedValue, Grid.Font, Brushes.Black, e.MarginBounds.Left + Col * ColWidth, Y)
            Next
            NextRow = NextRow + 1
            Y = Y + LineHeight
        Loop
        e.HasMorePages = NextRow < Grid.Rows.Count
    End Sub

End Module
