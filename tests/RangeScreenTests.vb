''' <summary>The range screen's choices and checks as mFrmH2182MT answers them.</summary>
<Collection("Program")>
Public Class RangeScreenTests

    <Fact>
    Public Sub Choices_ProductShowsProductAndF11_CalendarAndClosingDaySetTitleAndStartDates()
        Dim runner As New ProgramRunner
        runner.Then_(Function() gFrmプリント範囲.Visible).Do_(
            Sub()
                With gFrmプリント範囲
                    ' Switching between rbn1_2 and rbn1_1 shows and hides the product fields and
                    ' turns F11 on and off; the department range is hidden while product is
                    ' chosen.
                    .rbn1_2.Checked = True
                    Assert.True(.txt商品From.Visible)
                    Assert.False(.txt部門To.Visible)
                    Assert.True(.CntFP.mcntFPintF_FUNC(11))
                    .rbn1_1.Checked = True
                    Assert.False(.txt商品From.Visible)
                    Assert.False(.CntFP.mcntFPintF_FUNC(11))

                    ' In calendar mode the period starts on the 1st of the month, and the
                    ' comparison date is the same day one year earlier.
                    .txt年月From.Text = "2024/03"
                    .rbn3_1.Checked = True
                    Assert.Equal("月間売上表Ａ(ｶﾚﾝﾀﾞｰ)", .CntHP.mcntHP_NAME(0))
                    Assert.Equal("2024/03/01", .txt日付From.Text)
                    Assert.Equal("2023/03/01", .txt年月日From.Text)
                    ' 締日単位: the period ends on the closing day (20) of the system row.
                    .rbn3_2.Checked = True
                    Assert.Equal("月間売上表Ａ(締日)", .CntHP.mcntHP_NAME(0))
                    ' With closing day 20, the 2024/03 period starts the day after the previous
                    ' closing, 2024/02/21, and the comparison date is 2023/02/21.
                    Assert.Equal("2024/02/21", .txt日付From.Text)
                    Assert.Equal("2023/02/21", .txt年月日From.Text)

                    ' A new 基準年月, then Enter twice: leaving 開始日 makes both dates follow it.
                    .txt年月From.Focus()
                    .txt年月From.Text = "2025/07"
                    ' The first Enter moves focus from 基準年月 to 開始日; the second Enter leaves 開始日.
                    ' The dates then follow 2025/07 with the closing day: 2025/06/21 and
                    ' 2024/06/21.
                    ProgramRunner.PressKey(gFrmプリント範囲, Keys.Enter)
                    Assert.Same(.txt日付From, .ActiveControl)
                    ProgramRunner.PressKey(gFrmプリント範囲, Keys.Enter)
                    Assert.Equal("2025/06/21", .txt日付From.Text)
                    Assert.Equal("2024/06/21", .txt年月日From.Text)
                End With
            End Sub).Key(1)
        runner.Run()
    End Sub

    <Fact>
    Public Sub Checks_StoreOutOfRangeRefusesF12WithMessage17_CorrectionAndF3Clear()
        Dim runner As New ProgramRunner
        runner.Then_(Function() gFrmプリント範囲.Visible).Do_(
            Sub()
                With gFrmプリント範囲
                    ' Moving focus away from the store field is what runs its check. 100000 has
                    ' six digits, one more than the cleared value 00000 shows.
                    .txt店舗From.Focus()
                    .txt店舗From.Text = "100000"
                    .txt年月From.Focus()
                    Assert.True(.mblnERR_On)
                    Assert.StartsWith("店舗を設定してください。", .CntFP.mcntFPstrMsg)
                    ' While the error flag is on, F12 only shows a message and does not open the
                    ' calendar.
                    .CntFP.cntFkey_Down_Chk(12)
                    Assert.Equal("入力内容に誤りがあります。確認してください。", .CntFP.mcntFPstrMsg)
                    Assert.False(Frmカレンダー.Visible)

                    .txt店舗From.Focus()
                    ' Store 2 passes and its name appears. A To store of 1, below From 2, sets the
                    ' error flag again.
                    .txt店舗From.Text = "2"
                    .txt店舗To.Focus()
                    Assert.False(.mblnERR_On)
                    Assert.Equal("駅前店", .lbl店舗NmFrom.Text)
                    .txt店舗To.Text = "1"
                    .txt年月From.Focus()
                    Assert.True(.mblnERR_On)

                    .rbn3_1.Checked = True
                    ' Month 13 is refused when focus leaves the month field.
                    .txt年月From.Text = "2024/13"
                    .txt店舗From.Focus()
                    Assert.Equal("年月を設定してください。", .CntFP.mcntFPstrMsg)

                    ' F3 resets the screen: 締日単位, store 00000, the current month, a blank store
                    ' name and no error. The date check compares the two fields, so it holds
                    ' whatever today is.
                    .CntFP.cntFkey_Down_Chk(3)
                    Assert.True(.rbn3_2.Checked)
                    Assert.Equal(gFrmプリント範囲.txt年月日From.Text, Format(CDate(.txt日付From.Text).AddYears(-1), "yyyy/MM/dd"))
                    Assert.False(.mblnERR_On)
                    Assert.Equal("00000", .txt店舗From.Text)
                    Assert.Equal(Format(Now, "yyyy/MM"), .txt年月From.Text)
                    Assert.Equal("", .lbl店舗NmFrom.Text)
                End With
            End Sub).Key(1)
        runner.Run()
    End Sub

End Class
