''' <summary>F12 実行: the month is aggregated and the calendar opens.</summary>
<Collection("Program")>
Public Class CalendarTests

    Private Const Store As Integer = 901

    ''' <summary>Sets a single store and a calendar month on the range screen.</summary>
    Private Shared Sub EnterRange(ByVal month As String, Optional ByVal storeNo As Integer = Store)
        ' Checking rbn3_2 before rbn3_1 makes rbn3_1 the last choice to change, after the month is
        ' in place. On the range screen, choosing rbn3_1 derives the period dates from the month
        ' (see RangeScreenTests).
        With gFrmプリント範囲
            .txt店舗From.Text = CStr(storeNo)
            .txt店舗To.Text = CStr(storeNo)
            .txt年月From.Text = month
            .rbn3_2.Checked = True
            .rbn3_1.Checked = True
        End With
    End Sub

    <Fact>
    Public Sub F12_FillsCalendarFromSales_AndAgainForAnotherMonth()
        ' Rows left for this store by an earlier failed run are removed first, so the totals below
        ' count only the rows inserted here.
        TestDb.Exec("DELETE FROM urtzm WHERE tenpo = @p0; DELETE FROM eigyo WHERE tenpo = @p0", Store)
        ' Going by the assertions, the last four values are the count, the sales, the 粗利 and the
        ' customers. March 2021 sums to 5+2=7 items and 1,000+500=1,500 in sales; March 2020 sums
        ' to 7+1=8 and 1,500+100=1,600. Only 2021/03/10 gets an eigyo row with weather.
        TestDb.Exec("INSERT INTO urtzm VALUES (20210310, @p0, 10, 100, 1, 5, 1000, 300, 4), (20210320, @p0, 10, 100, 1, 2, 500, 100, 2)," &
                    "(20200310, @p0, 10, 100, 1, 7, 1500, 200, 6), (20200325, @p0, 10, 100, 1, 1, 100, 10, 1);" &
                    "INSERT INTO eigyo VALUES (1, @p0, 20210310, '晴れ')", Store)
        Try
            Dim runner As New ProgramRunner
            ' This waits until the range screen is up, enters store 901 and March 2021, and
            ' presses F12 on that screen's key panel.
            runner.Then_(Function() gFrmプリント範囲.Visible).Do_(Sub() EnterRange("2021/03")).Key(12)
            runner.Then_(Function() Frmカレンダー.Visible).Do_(
                Sub()
                    With Frmカレンダー
                        ' 2021/03/01 is a Monday: with Sunday first, day 10 (Wednesday) is cell 11.
                        Assert.Equal("10", .lblDay11.Text)
                        Assert.Equal("4", .lblKyaku11.Text)
                        Assert.Equal("5", .lblKosu11.Text)
                        Assert.Equal("1,000", .lblUrkei11.Text)
                        Assert.Equal("300", .lblSori11.Text)
                        Assert.Equal("晴れ", .lblTenki11.Text)
                        ' The figures behind the expected colours: day 10 counts 5 against 7 on
                        ' 2020/03/10 and its 粗利 is 300 against 200; day 25 (cell 26) has no 2021
                        ' row but one in 2020.
                        Assert.Equal(Color.Red, .lblKosu11.ForeColor)
                        Assert.Equal(Color.Black, .lblSori11.ForeColor)
                        Assert.Equal(Color.Gray, .lblKosu26.ForeColor)
                        ' The month totals 7 items against 8 in the year before, and 2020/03
                        ' appears as the comparison month with 1,500+100=1,600.
                        Assert.Equal("7", .lblKosu_M.Text)
                        Assert.Equal("1,500", .lblUrkei_M.Text)
                        Assert.Equal("8", .lblKosu_MZ.Text)
                        Assert.Equal(Color.Red, .lblKosu_M.ForeColor)
                        Assert.Equal("2020/03", .lblMYyyyMm13.Text)
                        Assert.Equal("1,600", .lblMUrkei13.Text)
                        ' F1 on the calendar's own panel closes it; the next step waits for that
                        ' before entering another month.
                        .CntFP.cntFkey_Down_Chk(1)
                    End With
                End Sub)
            ' A second month from the same range screen shows whether the calendar is refilled
            ' from the new month rather than left with 2021's figures.
            runner.Then_(Function() Not Frmカレンダー.Visible).Do_(Sub() EnterRange("2020/03")).Key(12)
            runner.Then_(Function() Frmカレンダー.Visible).Do_(
                Sub()
                    ' 2020/03/01 is a Sunday: day 10 is cell 10.
                    Assert.Equal("7", Frmカレンダー.lblKosu10.Text)
                    ' In 2020 both rows fall in March, so the month count is 7+1=8.
                    Assert.Equal("8", Frmカレンダー.lblKosu_M.Text)
                    Frmカレンダー.CntFP.cntFkey_Down_Chk(1)
                End Sub)
            ' F1 on the range screen ends Main, and Run waits for that thread to finish.
            runner.Then_(Function() Not Frmカレンダー.Visible).Key(1)
            runner.Run()
        Finally
            ' Run throws when a step fails, so the cleanup sits in Finally to remove the rows even
            ' then.
            TestDb.Exec("DELETE FROM urtzm WHERE tenpo = @p0; DELETE FROM eigyo WHERE tenpo = @p0", Store)
        End Try
    End Sub

    <Fact>
    Public Sub F12_NoSales_ShowsMessage15_AndNoCalendar()
        Dim runner As New ProgramRunner
        ' Store 902 gets no urtzm rows from this class, so F12 finds no sales for it.
        runner.Then_(Function() gFrmプリント範囲.Visible).Do_(Sub() EnterRange("2021/03", 902)).Key(12)
        ' This waits for the runner to record and close the next message box, then checks its
        ' text.
        runner.Message(Sub(text) Assert.Equal("該当するデータがありません。", text))
        runner.Do_(Sub() Assert.False(Frmカレンダー.Visible)).Key(1)
        runner.Run()
    End Sub

End Class
