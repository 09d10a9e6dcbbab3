' Shows one month of sales as a calendar grid of 37 day cells, each with customers, counts, sales,
' gross profit and weather, plus period totals, daily averages and a 13-row monthly list. Each
' time the form becomes visible, it resets the header and function-key footer and labels the seven
' weekday columns from the configured start day. It then lays out the dates of the period computed
' from the year-month input, and copies the udtDay_Data and udtMonth_Data values into the labels.
' The weekday Tags, the first and last cell positions and the day count are fields shared between
' these steps, so the calls must keep their order. F1 closes the form, and F5, F6 and F7 are
' passed to the parent through the Frmプリント範囲_Out event.
Option Strict Off
Option Explicit On

Imports WelvolorCmnLib
Imports WelvolorCmnLib.cls共通処理
Imports WelvolorCmnLib.ExtensionMethods

Partial Public Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    '######イベント定義############################################################################
    'パラメータを返すためのイベント

    '############################################################################################

    '売上データの取得
    ' The same form is shown again for every run, and Shown comes only the first time: the
    ' calendar is filled each time it becomes visible.
    Private Sub FrmH2182MT_カレンダー_VisibleChanged(sender As Object, e As System.EventArgs) Handles MyBase.VisibleChanged
        Dim mintLOOP As Integer
        If Not Visible Then Exit Sub
        Call CntHP.mcntHP_Init()    'ヘッダー初期化
        Call CntFP.mcntFP_Init()    'フッター初期化
        '日付＝ヘッダにパス
        CntHP.mcntHP_NAME(0) = gstrTitleName
        Me.Text = " "
        CntHP.mcntHP_NAME(1) = ModH2182MT_Main.gstrPGMID
        CntHP.mcntHP_NAME(2) = ModH2182MT_Main.gstrVER
        Call CntHP.mcntHP_Disp()    'ヘッダー表示
        CntFP.mcntFPintF_FUNC(0) = True
        '閉じる（戻る）
        CntFP.mcntFPintF_FUNC(C_F終了) = True
        CntFP.mcntFPstrL_NAME(C_F終了) = "F1"
        CntFP.mcntFPstrB_NAME(C_F終了) = "戻る"
        CntFP.mcntFPcolBColor(C_F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_F終了) = Color.Black
        CntFP.mcntFPintF_FUNC(C_F印刷) = True
        CntFP.mcntFPstrL_NAME(C_F印刷) = "F5"
        CntFP.mcntFPstrB_NAME(C_F印刷) = "表示"
        CntFP.mcntFPcolBColor(C_F印刷) = gcolB表示
        CntFP.mcntFPcolFColor(C_F印刷) = gcolF表示

        CntFP.mcntFPintF_FUNC(C_F即印刷) = True
        CntFP.mcntFPstrL_NAME(C_F即印刷) = "F6"
        CntFP.mcntFPstrB_NAME(C_F即印刷) = "即印字"
        CntFP.mcntFPcolBColor(C_F即印刷) = gcolB即印字
        CntFP.mcntFPcolFColor(C_F即印刷) = gcolF即印字

        CntFP.mcntFPintF_FUNC(C_FＰＤＦ) = True
        CntFP.mcntFPstrL_NAME(C_FＰＤＦ) = "F7"
        CntFP.mcntFPstrB_NAME(C_FＰＤＦ) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(C_FＰＤＦ) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(C_FＰＤＦ) = gcolFＰＤＦ

        ' Flags 1 to 24 are copied into Fkey, so slot 0, set above, is not copied.
        For mintLOOP = 1 To 24
            Fkey(mintLOOP) = CntFP.mcntFPintF_FUNC(mintLOOP)    'Ｆキーのパス渡し
        Next mintLOOP

        Call CntFP.cntsubFP_Disp(1)
        Call sub曜日配列設定()                '曜日配列のパス設定
        Call sub日付配列設定()                '日付配列のパス設定
        Call subＢＯＸ配列設定()              'ＢＯＸ配列のパス設定
        Call sub客数配列設定()                '客数配列のパス設定
        Call sub個数配列設定()                '個数配列のパス設定
        Call sub売上配列設定()                '売上配列のパス設定
        Call sub粗利配列設定()                '粗利配列のパス設定
        Call sub天候配列設定()                '天候配列のパス設定
        Call sub月間売上配列設定()            '月間売上配列のパス設定

        ' Weekday headers must come before dates, because sub日付の設定 matches the first day against
        ' their Tags. Dates must come before sub処理開始, which needs mint開始場所, mint終了場所 and
        ' mintS_E_DateSa.
        Call sub曜日の設定()
        Call sub日付の設定()
        Call sub処理開始()
        Call subZero_Minus_処理()
    End Sub
    'キーダウン
    Private Sub FrmH2182MT_カレンダー_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F1 To System.Windows.Forms.Keys.F12      'F1～F12キー
                ' Keys.F1 has code 112, so subtracting 111 maps F1 to F12 onto 1 to 12; for
                ' example, F5 gives 5.
                Call CntFP.cntFkey_Down_Chk(e.KeyCode - 111)     'Ｆキー処理呼び出し
            Case Else
        End Select
    End Sub
    '外部出力してＦキーが押された時
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        ' Any key number other than the four handled here does nothing.
        Select Case e
            Case C_F終了                'Ｆキー[F1]→閉じるの時
                Me.Close()
            Case C_F即印刷
                '親フォームに番号渡し
                RaiseEvent Frmプリント範囲_Out(C_F即印刷)
            Case C_F印刷
                RaiseEvent Frmプリント範囲_Out(C_F印刷)
                '親フォームに番号渡し
            Case C_FＰＤＦ
                '親フォームに番号渡し
                RaiseEvent Frmプリント範囲_Out(C_FＰＤＦ)
            Case Else
        End Select
        e = 0
    End Sub


    '売上データ動の処理開始
    Private Sub sub処理開始()
        Dim mintLOOP As Integer
        Dim mintCount As Integer = 0

        ' The grid cell and the day counter advance together, so day 1 lands in cell mint開始場所. For
        ' example, starting at cell 4 puts day 10 in cell 13, and intPOS records that cell for
        ' each day.
        For mintLOOP = mint開始場所 To mint終了場所
            mintCount = mintCount + 1
            lblKyaku(mintLOOP).Text = Format(Me.udtDay_Data(mintCount).intKyaku, "##,###,###,##0")
            lblKosu(mintLOOP).Text = Format(Me.udtDay_Data(mintCount).intKosu, "##,###,###,##0")
            lblURKEI(mintLOOP).Text = Format(Me.udtDay_Data(mintCount).lngUrkei, "##,###,###,##0")
            lblSori(mintLOOP).Text = Format(Me.udtDay_Data(mintCount).intSori, "##,###,###,##0")
            Me.udtDay_Data(mintCount).intPOS = mintLOOP
        Next mintLOOP

        ' Entry 32 of udtDay_Data holds the period totals, placed after the at most 31 per-day
        ' entries.
        lblKyaku_M.Text = Format(Me.udtDay_Data(32).intKyaku, "##,###,###,##0")
        lblKosu_M.Text = Format(Me.udtDay_Data(32).intKosu, "##,###,###,##0")
        lblUrkei_M.Text = Format(Me.udtDay_Data(32).lngUrkei, "##,###,###,##0")
        lblSori_M.Text = Format(Me.udtDay_Data(32).intSori, "##,###,###,##0")

        lblKyaku_MZ.Text = Format(Me.udtDay_Data(32).intKyakuZ, "##,###,###,##0")
        lblKosu_MZ.Text = Format(Me.udtDay_Data(32).intKosuZ, "##,###,###,##0")
        lblUrkei_MZ.Text = Format(Me.udtDay_Data(32).lngUrkeiZ, "##,###,###,##0")
        lblSori_MZ.Text = Format(Me.udtDay_Data(32).intSoriZ, "##,###,###,##0")

        ' Row 1 of the monthly list is the selected month, labelled with the input text and
        ' reusing the period totals. Rows 2 to 13 take udtMonth_Data entries 1 to 12, with yyyymm
        ' shown as 0000/00.
        lblMYyyyMm(1).Text = Me.txt年月From.Text
        lblMKosu(1).Text = Format(Me.udtDay_Data(32).intKosu, "###,###,##0")
        lblMUrkei(1).Text = Format(Me.udtDay_Data(32).lngUrkei, "##,###,###,##0")
        mintCount = 0

        For mintLOOP = 2 To 13
            mintCount = mintCount + 1
            lblMYyyyMm(mintLOOP).Text = Format(Me.udtMonth_Data(mintCount).intYyyymm, "0000/00")
            lblMKosu(mintLOOP).Text = Format(Me.udtMonth_Data(mintCount).intKosu, "###,###,##0")
            lblMUrkei(mintLOOP).Text = Format(Me.udtMonth_Data(mintCount).lngUrkei, "##,###,###,##0")
        Next mintLOOP


        ' Each daily average parses a formatted total label back with CDec, divides it by the day
        ' count from sub日付の設定, then passes the quotient through sub4Out5In with type 1 and 0
        ' digits. For example, 3,100 over a 31-day period gives 100. The day count must be set and
        ' nonzero before this runs.
        With Me.mobj4OUT5IN
            .mintInType = 1
            .mintInKETA = 0
            .mdecInData = CDec(lblKyaku_M.Text) / Me.mintS_E_DateSa
            .sub4Out5In()
            lblKyaku_H.Text = Format(.mdecOutData, "###,###,##0")
            '
            .mdecInData = CDec(lblKosu_M.Text) / Me.mintS_E_DateSa
            .sub4Out5In()
            lblKosu_H.Text = Format(.mdecOutData, "###,###,##0")
            '
            .mdecInData = CDec(lblUrkei_M.Text) / Me.mintS_E_DateSa
            .sub4Out5In()
            lblUrkei_H.Text = Format(.mdecOutData, "###,###,##0")
            '
            .mdecInData = CDec(lblSori_M.Text) / Me.mintS_E_DateSa
            .sub4Out5In()
            lblSori_H.Text = Format(.mdecOutData, "###,###,##0")
        End With

    End Sub


    ''' <summary>
    ''' Header columns get consecutive weekday numbers starting from gintIni週開始曜日 and wrapping after
    ''' 7. For example, a start of 2 gives 2,3,4,5,6,7,1, so Sunday lands in column 7.
    ''' </summary>
    Private Sub sub曜日の設定()
        Dim intCount As Integer
        Dim intYoubi As Integer
        intYoubi = ModH2182MT_Main.gintIni週開始曜日
        For intCount = 1 To 7
            Call sub曜日設定_Sub(intCount, intYoubi)
            intYoubi = intYoubi + 1
            If intYoubi > 7 Then
                intYoubi = 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sets one header column's text and its Tag, a weekday from 1 for Sunday to 7 for Saturday.
    ''' For Sunday and Saturday it also tints that column's cells in every row.
    ''' </summary>
    Private Sub sub曜日設定_Sub(ByVal intPos As Integer, ByVal intYoubi As Integer)
        Dim mintLoop As Integer
        Dim mintBox_No As Integer

        ' Starts each header as white on gray; only Sunday and Saturday override the back color
        ' below.
        lblYoubi(intPos).ForeColor = Color.White
        lblYoubi(intPos).BackColor = Color.DimGray
        Select Case intYoubi
            Case 1
                lblYoubi(intPos).Text = "  日 Sun"
                lblYoubi(intPos).BackColor = Color.Red
                lblYoubi(intPos).Tag = 1
                For mintLoop = 1 To 6
                    ' Cells are numbered row by row, seven per row. Column 3 gives 3, 10, 17, 24,
                    ' 31 and 38, and 38 is skipped because the grid stops at 37.
                    mintBox_No = ((mintLoop - 1) * 7) + intPos
                    If mintBox_No <= 37 Then
                        lblDay(mintBox_No).ForeColor = Color.Red
                        lblBox(mintBox_No).BackColor = Color.BlanchedAlmond
                        lblDay(mintBox_No).BackColor = Color.BlanchedAlmond
                        lblKyaku(mintBox_No).BackColor = Color.BlanchedAlmond
                        lblKosu(mintBox_No).BackColor = Color.BlanchedAlmond
                        lblURKEI(mintBox_No).BackColor = Color.BlanchedAlmond
                        lblSori(mintBox_No).BackColor = Color.BlanchedAlmond
                        lblTenki(mintBox_No).BackColor = Color.BlanchedAlmond
                    End If
                Next mintLoop
            Case 2
                lblYoubi(intPos).Text = "  月 Mon"
                lblYoubi(intPos).Tag = 2
            Case 3
                lblYoubi(intPos).Text = "  火 Tue"
                lblYoubi(intPos).Tag = 3
            Case 4
                lblYoubi(intPos).Text = "  水 Wed"
                lblYoubi(intPos).Tag = 4
            Case 5
                lblYoubi(intPos).Text = "  木 Thu"
                lblYoubi(intPos).Tag = 5
            Case 6
                lblYoubi(intPos).Text = "  金 Fri"
                lblYoubi(intPos).Tag = 6
            Case 7
                lblYoubi(intPos).Text = "  土 Sat"
                lblYoubi(intPos).BackColor = Color.DodgerBlue
                lblYoubi(intPos).Tag = 7
                For mintLoop = 1 To 6
                    mintBox_No = ((mintLoop - 1) * 7) + intPos
                    If mintBox_No <= 37 Then
                        lblDay(mintBox_No).ForeColor = Color.DodgerBlue
                        lblBox(mintBox_No).BackColor = Color.LightBlue
                        lblDay(mintBox_No).BackColor = Color.LightBlue
                        lblKyaku(mintBox_No).BackColor = Color.LightBlue
                        lblKosu(mintBox_No).BackColor = Color.LightBlue
                        lblURKEI(mintBox_No).BackColor = Color.LightBlue
                        lblSori(mintBox_No).BackColor = Color.LightBlue
                        lblTenki(mintBox_No).BackColor = Color.LightBlue
                    End If
                Next mintLoop
        End Select

    End Sub

    Private Sub sub日付の設定()
        Dim mintLoop As Integer
        Dim mintDate As Integer
        Dim intStart年月 As Integer
        Dim i As Integer
        Dim mdtmBetsu_Date As Date    '日付

        ' The year-month input in the form yyyy/MM becomes a six-digit integer once the slash is
        ' dropped.
        intStart年月 = CInt(Replace(Me.txt年月From.Text, "/", ""))

        With Me.mobj共通日付
            .mint期首 = Me.mint期首
            .mint締日 = Me.mint締日
            .mintStart年月度 = intStart年月
            ' Start and end month are the same, so Fnc年月範囲取得 returns one month's period derived
            ' from 期首 and 締日, as yyyymmdd integers formatted into dates below.
            .mintEnd年月度 = intStart年月
            Call .Fnc年月範囲取得()
            Me.mdtmS_Date = CDate(Format(.mintStart月日付, "0000/00/00"))
            Me.mdtmE_Date = CDate(Format(.mintEnd月日付, "0000/00/00"))
            ' The day count is inclusive: a start and end 30 days apart gives 31. sub処理開始 divides
            ' the totals by it.
            Me.mintS_E_DateSa = Me.mdtmE_Date.Subtract(Me.mdtmS_Date).Days + 1
            Me.lbl年月From.Text = Format(.mintStart月日付, "0000/00/00")
            Me.lbl年月To.Text = Format(.mintEnd月日付, "0000/00/00")
        End With

        ' Every cell is reset to day 0 and made visible, so the hiding step at the end hides only
        ' the cells this run leaves unfilled.
        For mintLoop = 1 To 37
            lblDay(mintLoop).Text = "0"
            lblKyaku(mintLoop).Text = "0"
            lblKosu(mintLoop).Text = "0"
            lblURKEI(mintLoop).Text = "0"
            lblSori(mintLoop).Text = "0"
            lblTenki(mintLoop).Text = ""
            lblKyaku(mintLoop).ForeColor = Color.Black
            lblKosu(mintLoop).ForeColor = Color.Black
            lblURKEI(mintLoop).ForeColor = Color.Black
            lblSori(mintLoop).ForeColor = Color.Black
            lblTenki(mintLoop).ForeColor = Color.DarkOrange
            lblDay(mintLoop).Visible = True
            lblKyaku(mintLoop).Visible = True
            lblKosu(mintLoop).Visible = True
            lblURKEI(mintLoop).Visible = True
            lblSori(mintLoop).Visible = True
            lblTenki(mintLoop).Visible = True
            lblBox(mintLoop).Visible = True
        Next mintLoop

        For mintLoop = 1 To 13
            lblMYyyyMm(mintLoop).Text = ""
            lblMKosu(mintLoop).Text = "0"
            lblMUrkei(mintLoop).Text = "0"
        Next mintLoop

        lblKyaku_H.ForeColor = Color.Black
        lblKosu_H.ForeColor = Color.Black
        lblUrkei_H.ForeColor = Color.Black
        lblSori_H.ForeColor = Color.Black

        lblKyaku_M.ForeColor = Color.Black
        lblKosu_M.ForeColor = Color.Black
        lblUrkei_M.ForeColor = Color.Black
        lblSori_M.ForeColor = Color.Black

        lblKyaku_MZ.ForeColor = Color.Black
        lblKosu_MZ.ForeColor = Color.Black
        lblUrkei_MZ.ForeColor = Color.Black
        lblSori_MZ.ForeColor = Color.Black

        ' Weekday returns 1 for Sunday through 7 for Saturday, matching the Tags set in
        ' sub曜日設定_Sub. The column whose Tag equals it is therefore where the period's first day
        ' goes.
        mintDate = Weekday(mdtmS_Date)
        For mintLoop = 1 To 7
            If CInt(lblYoubi(mintLoop).Tag) = mintDate Then
                Me.mint開始場所 = mintLoop
                Exit For
            End If
        Next mintLoop
        '１日の場所　確定

        i = -1
        ' Fills day numbers from that cell onward until the end date is passed or cell 37 is
        ' reached. mint終了場所 ends as the last filled cell.
        For mintLoop = Me.mint開始場所 To 37
            i = i + 1
            mdtmBetsu_Date = Me.mdtmS_Date.AddDays(i)
            If mdtmBetsu_Date > Me.mdtmE_Date Then
                Exit For
            End If
            lblDay(mintLoop).Text = Format(mdtmBetsu_Date.Day, "#0")

            ' Weather is shown only when a single store is selected, because the lookup uses the
            ' From store. Only the first four characters of the name are kept.
            If CInt(Me.txt店舗From.Text) = CInt(Me.txt店舗To.Text) Then
                lblTenki(mintLoop).Text = Mid(Fnc天気名称の取得(mdtmBetsu_Date), 1, 4)
            End If


            Me.mint終了場所 = mintLoop
        Next mintLoop


        ' Cells still showing 0 lie before the first day or after the last, so they are hidden. A
        ' real day never formats as 0.
        For mintLoop = 1 To 37
            If CInt(lblDay(mintLoop).Text) = 0 Then
                lblDay(mintLoop).Visible = False
                lblBox(mintLoop).Visible = False
                lblKyaku(mintLoop).Visible = False
                lblKosu(mintLoop).Visible = False
                lblURKEI(mintLoop).Visible = False
                lblSori(mintLoop).Visible = False
                lblTenki(mintLoop).Visible = False
            End If
        Next mintLoop

    End Sub

    ''' <summary>
    ''' Loads the company, the From store and the date as a yyyyMMdd integer into the shared
    ''' gobjEigyo object, then asks it for the weather name. Each call overwrites the values left by
    ''' the previous one.
    ''' </summary>
    Private Function Fnc天気名称の取得(ByVal dtmDate As Date) As String
        Dim strTenki As String = ""

        With ModH2182MT_Main.gobjEigyo
            .mintKAISYA = ModH2182MT_Main.gintIni会社
            .mintTENPO = CInt(Me.txt店舗From.Text)
            .mintYMD = CInt(Format(dtmDate, "yyyyMMdd"))
            strTenki = .Fnc日付から天気名称を取得()
        End With
        Return strTenki   '天気名称を返す

    End Function


End Class
