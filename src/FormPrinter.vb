' PrintForm captures the active window by sending Alt+Print Screen and reading the bitmap back
' from the clipboard. It then shows a page setup dialog and a print dialog before printing. The
' PrintPage handler draws that captured image as one page, at the top-left margin, stretched to
' the width and height passed to PrintForm.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing

''' <summary>
''' Each PrintForm call releases and replaces these shared objects, and PrintPage reads them.
''' </summary>
Module FormPrinter

	Public PageSetupDialog1 As PageSetupDialog
	Public PrintDialog1 As PrintDialog

	Public oWidth As Long
	Public oHeight As Long

	Public Pic As PictureBox
    WithEvents PrintDocument1 As PrintDocument

    Public Sub PrintForm(ByVal TheForm As Form, Optional ByVal Width As Long = 100, Optional ByVal Height As Long = 100)
        Dim ret As Boolean

        oWidth = Width
        oHeight = Height

        ' The previous call's capture, picture box, document and dialogs are released first.
        If Pic IsNot Nothing Then
            If Pic.Image IsNot Nothing Then Pic.Image.Dispose()
            Pic.Dispose()
            PrintDocument1.Dispose()
            PrintDialog1.Dispose()
            PageSetupDialog1.Dispose()
        End If
        PageSetupDialog1 = New PageSetupDialog
        PrintDocument1 = New PrintDocument
        PrintDialog1 = New PrintDialog
        Pic = New PictureBox


        ' Alt+PrtSc places an image of the active window on the clipboard, and SendWait lets that
        ' keystroke be processed before the clipboard is read.
        System.Windows.Forms.SendKeys.SendWait("%{PRTSC}")
        Pic.Image = CType(Clipboard.GetDataObject.GetData(DataFormats.Bitmap), Bitmap)

        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        PageSetupDialog1.AllowOrientation = True

        ' A missing printer or any other dialog error ends the call without printing, the same as
        ' cancelling the page setup dialog.
        Try
            ret = (PageSetupDialog1.ShowDialog() = DialogResult.OK)
            If ret Then
                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            End If
        Catch ex As InvalidPrinterException
            ret = False
            MsgBox("There are no printers installed")
        Catch exA As Exception
            ret = False
            MsgBox(exA.Message)
        End Try
        If Not ret Then Return

        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Return
        Try
            PrintDocument1.Print()
        Catch exB As Exception
            MessageBox.Show(exB.ToString, "Print Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim newRect As RectangleF

        ' Printer graphics measure in hundredths of an inch by default, so the default 100 by 100
        ' prints the capture as a one-inch square.
        newRect.Width = oWidth
        newRect.Height = oHeight
		newRect.X = PrintDocument1.DefaultPageSettings.Margins.Left
		newRect.Y = PrintDocument1.DefaultPageSettings.Margins.Top

		e.Graphics.DrawImage(Pic.Image, newRect)
		' Only one page is printed, whatever the size of the image.
		e.HasMorePages = False
	End Sub

End Module
