Imports System.IO

''' <summary>Calendar F7 ＰＤＦ through gFrmプリント範囲_Out and the report form.</summary>
<Collection("Program")>
Public Class ReportTests

    Private Shared Function FileDialog() As Form
        ' The save dialog is found by the suffix of its form type's name, since it is not one of
        ' the program's forms.
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().FullName.EndsWith("DialogForm"))
    End Function

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' This walks the controls recursively, so that the file-name box and the buttons nested in
        ' child containers are found too.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Answers the save-file dialog: a file name and Save, or Cancel when the name is Nothing.</summary>
    Private Shared Sub Answer(dlg As Form, fileName As String)
        Dim ctls As List(Of Control) = AllControls(dlg).ToList()
        ' The editable combo box is taken as the file-name field. The button's text is compared
        ' with "&" removed so that a mnemonic marker does not stop the match.
        If fileName IsNot Nothing Then ctls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        ctls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = If(fileName Is Nothing, "Cancel", "Save")).PerformClick()
    End Sub

    <Fact>
    Public Sub F7_WritesOnePagePdfWithTheCalendarsImage_CancelWritesNothingAndShowsMessage21()
        Dim pdfFile As String = Path.Combine(Path.GetTempPath(), "H2182MT_test.PDF")
        ' Both files are deleted first, so the later existence and bitmap checks see only what
        ' this run writes. ScreenImage.bmp is taken relative to the current directory.
        File.Delete(pdfFile)
        File.Delete("ScreenImage.bmp")
        Dim runner As New ProgramRunner
        runner.Then_(Function() gFrmプリント範囲.Visible).Do_(
            Sub()
                gFrmプリント範囲.txt店舗From.Text = "1"
                gFrmプリント範囲.txt店舗To.Text = "1"
            End Sub).Key(12)
        runner.Then_(Function() Frmカレンダー.Visible).Do_(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(7))
        runner.Then_(Function() FileDialog() IsNot Nothing).Do_(Sub() Answer(FileDialog(), pdfFile))
        ' This waits for both the written file and the closed dialog, so the status message is
        ' already set when the checks run.
        runner.Then_(Function() File.Exists(pdfFile) AndAlso FileDialog() Is Nothing).Do_(
            Sub()
                Assert.Equal("ＰＤＦを書き出しました。", gFrmプリント範囲.CntFP.mcntFPstrMsg)
                ' ISO-8859-1 maps each byte to one character, so the raw PDF syntax can be
                ' searched with regular expressions.
                Dim pdf As String = Text.Encoding.GetEncoding("ISO-8859-1").GetString(File.ReadAllBytes(pdfFile))
                ' "/Type /Page" not followed by "s" counts page objects but not the /Pages tree,
                ' and there must be exactly one. The \b below keeps, for example, a width of 80
                ' from matching 800.
                Assert.Single(Text.RegularExpressions.Regex.Matches(pdf, "/Type\s*/Page(?!s)"))
                Assert.Matches("/Subtype\s*/Image", pdf)
                ' The image is the calendar as on the screen: its client size, its navy header.
                Dim size As Size = Frmカレンダー.ClientSize
                Assert.Matches("/Width\s+" & size.Width & "\b", pdf)
                Assert.Matches("/Height\s+" & size.Height & "\b", pdf)
                ' A pixel just inside the header in the saved screen image must have the header's
                ' back colour. Using releases the bitmap so the file is not left locked.
                Using bmp As New Bitmap("ScreenImage.bmp")
                    Dim header As Point = Frmカレンダー.CntHP.Location
                    Assert.Equal(Frmカレンダー.CntHP.BackColor.ToArgb(), bmp.GetPixel(header.X + 1, header.Y + 1).ToArgb())
                End Using
                File.Delete(pdfFile)
                ' With the file deleted, a second F7 answered with Cancel must write nothing and
                ' leave the cancel message.
                Frmカレンダー.CntFP.cntFkey_Down_Chk(7)
            End Sub)
        runner.Then_(Function() FileDialog() IsNot Nothing).Do_(Sub() Answer(FileDialog(), Nothing))
        runner.Then_(Function() FileDialog() Is Nothing).Do_(
            Sub()
                Assert.Equal("ＰＤＦの書出しを中止しました。", gFrmプリント範囲.CntFP.mcntFPstrMsg)
                Frmカレンダー.CntFP.cntFkey_Down_Chk(1)
            End Sub)
        runner.Then_(Function() Not Frmカレンダー.Visible).Key(1)
        runner.Run()
        ' This runs after Main has ended and confirms that the cancelled export did not recreate
        ' the file.
        Assert.False(File.Exists(pdfFile))
    End Sub

End Class
