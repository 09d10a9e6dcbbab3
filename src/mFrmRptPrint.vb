Imports System.Drawing.Printing
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

''' <summary>
''' The report: one landscape page holding the screen image ScreenImage.bmp scaled to fit (a blank
''' page when there is none). gintPrintType 1 shows it in a print preview, 2 prints it at once to
''' gstrPrinterNm (the default printer when empty), 3 writes it as a PDF to
''' gobjCommDB.mstrCSV_Write_File_Name.
''' </summary>
Public Class mFrmRptPrint
    Inherits Form

    Private ReadOnly mDoc As New PrintDocument

    Public Sub New()
        Text = "印刷プレビュー"
        StartPosition = FormStartPosition.Manual
        Bounds = Screen.PrimaryScreen.WorkingArea
        KeyPreview = True
        mDoc.DefaultPageSettings.Landscape = True
        AddHandler mDoc.PrintPage, AddressOf Doc_PrintPage
    End Sub

    ''' <summary>Where subScreenImage_Get saves the screen image.</summary>
    Private Function FncImageFile() As String
        If gobjCommDB.gintSYS_TYPE = 0 Then Return "ScreenImage.bmp"
        Return Path.Combine("LOCALUSER", gobjCommDB.gstrUSER_ID, "ScreenImage.bmp")
    End Function

    ''' <summary>The image's rectangle inside the bounds, scaled to fit and centred.</summary>
    Private Shared Function FncFit(ByVal sngImgW As Single, ByVal sngImgH As Single, ByVal bounds As RectangleF) As RectangleF
        Dim sngScale As Single = Math.Min(bounds.Width / sngImgW, bounds.Height / sngImgH)
        Dim sngW As Single = sngImgW * sngScale
        Dim sngH As Single = sngImgH * sngScale
        Return New RectangleF(bounds.X + (bounds.Width - sngW) / 2, bounds.Y + (bounds.Height - sngH) / 2, sngW, sngH)
    End Function

    Private Sub Doc_PrintPage(sender As Object, e As PrintPageEventArgs)
        If File.Exists(FncImageFile()) Then
            Using img As Image = Image.FromFile(FncImageFile())
                ' Within the page as drawn: a preview may lay the landscape margins on an upright page.
                Dim bounds As RectangleF = e.MarginBounds
                If Not e.Graphics.VisibleClipBounds.IsEmpty Then bounds.Intersect(e.Graphics.VisibleClipBounds)
                e.Graphics.DrawImage(img, FncFit(img.Width, img.Height, bounds))
            End Using
        End If
        e.HasMorePages = False
    End Sub

    Private Sub subPDF出力()
        Using pdf As New PdfDocument
            Dim page As PdfPage = pdf.AddPage()
            page.Orientation = PdfSharp.PageOrientation.Landscape
            If File.Exists(FncImageFile()) Then
                Using gfx As XGraphics = XGraphics.FromPdfPage(page), img As XImage = XImage.FromFile(FncImageFile())
                    Dim margin As Double = 36
                    Dim rect As RectangleF = FncFit(img.PixelWidth, img.PixelHeight,
                        New RectangleF(CSng(margin), CSng(margin), CSng(page.Width.Point - margin * 2), CSng(page.Height.Point - margin * 2)))
                    gfx.DrawImage(img, New XRect(rect.X, rect.Y, rect.Width, rect.Height))
                End Using
            End If
            pdf.Save(gobjCommDB.mstrCSV_Write_File_Name)
        End Using
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Select Case gintPrintType
            Case 1
                Controls.Add(New PrintPreviewControl With {.Document = mDoc, .Dock = DockStyle.Fill})
                Dim btnClose As New Button With {.Text = "F1 閉じる", .Dock = DockStyle.Top}
                AddHandler btnClose.Click, Sub() Close()
                Controls.Add(btnClose)
                ' Mono shows a status dialog while it draws the preview, and its keys keep going to
                ' that dialog after it has closed: the button takes the focus back afterwards.
                AddHandler mDoc.EndPrint, Sub() BeginInvoke(New MethodInvoker(Sub() btnClose.Focus()))
            Case 2
                If Len(Trim(gstrPrinterNm)) > 0 Then mDoc.PrinterSettings.PrinterName = gstrPrinterNm
                mDoc.PrintController = New StandardPrintController
                mDoc.Print()
                BeginInvoke(New MethodInvoker(AddressOf subEnd))
            Case 3
                subPDF出力()
                BeginInvoke(New MethodInvoker(AddressOf subEnd))
        End Select
    End Sub

    ''' <summary>Ends the dialog by its result: under a window manager Mono ignores a Close that
    ''' comes right after a dialog opened from another dialog is shown.</summary>
    Private Sub subEnd()
        DialogResult = DialogResult.OK
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.F1 OrElse e.KeyCode = Keys.Escape Then Close()
    End Sub

End Class
