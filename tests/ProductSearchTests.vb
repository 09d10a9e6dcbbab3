''' <summary>F11 商品検索 through mFrmH2182MT's Sub商品検索.</summary>
<Collection("Program")>
Public Class ProductSearchTests

    Private Shared Function SearchDialog() As Form
        ' The search dialog is the visible form of the product-search type. Once it closes this
        ' gives Nothing, which the later steps wait for.
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f Is frmSYOHN_get.mFrmSYOHN_Get AndAlso f.Visible)
    End Function

    <Fact>
    Public Sub F11_ChoosingPutsCodeInProduct_CalendarShowsName_EscKeepsIt()
        Dim runner As New ProgramRunner
        runner.Then_(Function() gFrmプリント範囲.Visible).Do_(
            Sub()
                With gFrmプリント範囲
                    ' Choosing rbn1_2 (product) shows the product fields and turns on F11, as
                    ' RangeScreenTests checks.
                    .rbn1_2.Checked = True
                    .txt店舗From.Text = "3"
                    .txt店舗To.Text = "3"
                    .rbn3_1.Checked = True
                End With
            End Sub).Key(11)
        runner.Then_(Function() SearchDialog() IsNot Nothing).Do_(
            Sub()
                Dim dlg As Form = SearchDialog()
                Dim lst As ListBox = dlg.Controls.OfType(Of ListBox).Single()
                ' Store 3 doesn't carry clothing (department 30).
                Assert.Equal(5, lst.Items.Count)
                Assert.DoesNotContain(lst.Items.Cast(Of String), Function(line) line.Contains("Tシャツ"))
                ' Setting the text raises TextChanged, which re-filters the list to the lines
                ' containing the typed part.
                dlg.Controls.OfType(Of TextBox).Single().Text = "チョコ"
                Assert.Equal({"4901000000035  チョコレート"}, lst.Items.Cast(Of String))
                ' Enter goes through the form's OnKeyDown, as KeyPreview would deliver it; it
                ' takes the selected line and closes the dialog.
                ProgramRunner.PressKey(dlg, Keys.Enter)
            End Sub)
        runner.Then_(Function() SearchDialog() Is Nothing).Do_(
            Sub() Assert.Equal("4901000000035", gFrmプリント範囲.txt商品From.Text)).Key(12)
        runner.Then_(Function() Frmカレンダー.Visible).Do_(
            Sub()
                Assert.Equal("4901000000035", Frmカレンダー.txtCond.Text)
                Assert.Equal("チョコレート", Frmカレンダー.lblCondNm.Text)
                Frmカレンダー.CntFP.cntFkey_Down_Chk(1)
            End Sub)
        ' A department now set on the range screen narrows the next search, here to three
        ' products.
        runner.Then_(Function() Not Frmカレンダー.Visible).Do_(Sub() gFrmプリント範囲.txt部門From.Text = "10").Key(11)
        runner.Then_(Function() SearchDialog() IsNot Nothing).Do_(
            Sub()
                Dim dlg As Form = SearchDialog()
                Assert.Equal(3, dlg.Controls.OfType(Of ListBox).Single().Items.Count)
                ' Escape closes the dialog without a choice, so the product field must keep the
                ' earlier code.
                ProgramRunner.PressKey(dlg, Keys.Escape)
            End Sub)
        runner.Then_(Function() SearchDialog() Is Nothing).Do_(
            Sub() Assert.Equal("4901000000035", gFrmプリント範囲.txt商品From.Text)).Key(1)
        runner.Run()
    End Sub

End Class
