' Runs a monthly sales calendar report that compares each day of a chosen period with the same
' span one year earlier and with the twelve months before it. Load opens or reuses the shared
' database connection and hands it to the master-data objects. It then reads the screen definition
' XML, writing a default file when none exists, into the global item, checkbox, radio and header
' arrays, and builds gdtbMain. Shown copies those arrays into the range-entry form gFrmプリント範囲,
' subscribes to its events and shows it modally; this form closes once that dialog returns.
' Function keys reach gFrmプリント範囲_Out, where F12 validates the entry, runs four daily and twelve
' monthly gFrm集計明細 queries, folds the results into gdtbMain and the calendar form's arrays, and
' shows Frmカレンダー.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.IO
Imports System.Text

''' <summary>
''' Form that hosts the report logic; the range form and the calendar form raise events that land in
''' the handlers below, which share the fields and the globals they set.
''' </summary>
Public Class mFrmH2182MT
    '月間売上用紙A(ｶﾚﾝﾀﾞｰ)"

    ''' <summary>
    ''' DBﾘﾝｸﾌﾗｸﾞ(True=オープン済 False=既存使用)
    ''' </summary>
    ''' <remarks></remarks>
    Private mblnDBOpen As Boolean
    ''' <summary>
    ''' Relative path that begins with a backslash, so it is appended directly to either the system
    ''' directory or the application startup path in subXml_画面定義_Read.
    ''' </summary>
    Private mstr画面定義_File As String = "\INI\H2182MT_月間売上ｶﾚﾝﾀﾞｰ表A.xml"
    ''' <summary>
    ''' Resolved full path chosen by subXml_画面定義_Read; subXML_NoFile writes the default definition
    ''' to this same path when no file was found.
    ''' </summary>
    Private mstrXml画面定義_File As String
    ''' <summary>
    ''' Both reading and writing the definition file use this encoding, so a hand-edited file must
    ''' be saved as Shift_JIS for its Japanese captions to deserialize intact.
    ''' </summary>
    Private Shift_JIS As Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    ''' <summary>
    ''' Filled either by deserialization or by subXML_NoFile; each member is one comma-separated row
    ''' that subXml_to_項目Data splits into the global arrays, and Shown reads Xmlプリンター from it for
    ''' the header.
    ''' </summary>
    Public mXml画面定義 As XmlData = New XmlData()
    ''' <summary>
    ''' One XmlSerializer for XmlData serves both the reader and the default-file writer, so the
    ''' file written for a missing definition has exactly the element layout the reader accepts.
    ''' </summary>
    Private serializer As New XmlSerializer(GetType(XmlData))
    ''' <summary>
    ''' Running total of the rows returned by every gFrm集計明細 query in one F12 run. A zero total
    ''' after the run shows message 15, and subErr_Syori resets it to zero so gFrmプリント範囲_Out does
    ''' not open the calendar.
    ''' </summary>
    Private mdecRec_Cnt As Decimal = 0
    Private mdecRec_Cnt_M As Decimal = 0
    Private mdecRec_Cnt_T As Decimal = 0
    Private mTxtBox As NnsTextBox.NnsTextBox
    Private mintTag As Integer
    '起動時のパラメータ取得用
    Private mstrCommand As String
    ''' <summary>
    ''' Current step of the progress bar in CntFP during subプリント実行処理; it is set back to 1 at the
    ''' start of each run.
    ''' </summary>
    Private mintStepCo As Integer

    ''' <summary>
    ''' Function key numbers. Each is an index into CntFP's per-key arrays and the range form's Fkey
    ''' enable array, and is also the value gFrmプリント範囲_Out receives when choosing an action.
    ''' </summary>
    Const C_F終了 As Integer = 1
    Const C_F中止 As Integer = 3
    Const C_F印刷 As Integer = 5
    Const C_F即印刷 As Integer = 6
    Const C_FＰＤＦ As Integer = 7
    Const C_FＣＳＶ As Integer = 8
    Const C_F検索 As Integer = 11
    Const C_F実行 As Integer = 12
    Const C_F担当 As Integer = 13
    Const C_F設定 As Integer = 17
    ''' <summary>
    ''' Identifiers for the three radio groups (31 to 36, 41 to 46, 51 to 56); the change handlers
    ''' in this file switch on C_ラジオ1 to C_ラジオ3 rather than on these.
    ''' </summary>
    Const C_RBN1_1 As Integer = 31
    Const C_RBN1_2 As Integer = 32
    Const C_RBN1_3 As Integer = 33
    Const C_RBN1_4 As Integer = 34
    Const C_RBN1_5 As Integer = 35
    Const C_RBN1_6 As Integer = 36
    Const C_RBN2_1 As Integer = 41
    Const C_RBN2_2 As Integer = 42
    Const C_RBN2_3 As Integer = 43
    Const C_RBN2_4 As Integer = 44
    Const C_RBN2_5 As Integer = 45
    Const C_RBN2_6 As Integer = 46
    Const C_RBN3_1 As Integer = 51
    Const C_RBN3_2 As Integer = 52
    Const C_RBN3_3 As Integer = 53
    Const C_RBN3_4 As Integer = 54
    Const C_RBN3_5 As Integer = 55
    Const C_RBN3_6 As Integer = 56

    ''' <summary>
    ''' Item indexes into gudt項目Data, one per definition row. subXml_to_項目Data stores each row at
    ''' its constant, and sub集計明細_共通項目作成 reads mintFlag at C_店舗, C_部門, C_商品 and C_メーカー to decide
    ''' which query filters apply; C_部門 and C_メーカー also index gPara基本 directly.
    ''' </summary>
    Const C_店舗 As Integer = 1
    Const C_年月 As Integer = 2
    Const C_日付 As Integer = 3
    Const C_大分 As Integer = 4
    Const C_分類 As Integer = 5
    Const C_部門 As Integer = 6
    Const C_仕入先 As Integer = 7
    Const C_メーカー As Integer = 8
    Const C_商品 As Integer = 9
    Const C_得意先 As Integer = 10
    Const C_担当者 As Integer = 11
    Const C_担当者変更 As Integer = 91
    Const C_クラス As Integer = 12
    Const C_委託 As Integer = 13
    Const C_レポート As Integer = 14
    Const C_レジ As Integer = 15
    Const C_年月日 As Integer = 20

    ''' <summary>
    ''' Group numbers for the two checkbox rows and the three radio rows. They index
    ''' gudtチェックボックス項目Data and gudtラジオボックス項目Data and arrive as e in the change events.
    ''' </summary>
    Const C_チェック1 As Integer = 1
    Const C_チェック2 As Integer = 2

    Const C_ラジオ1 As Integer = 1
    Const C_ラジオ2 As Integer = 2
    Const C_ラジオ3 As Integer = 3

    ''' <summary>
    ''' Row numbers 1 to 4 for the report header rows A to D in gudt帳票ヘッダー項目Data.
    ''' </summary>
    Const C_ヘッダー1 As Integer = 1
    Const C_ヘッダー2 As Integer = 2
    Const C_ヘッダー3 As Integer = 3
    Const C_ヘッダー4 As Integer = 4

    '基本データTYPE
    Const C_基本 As Integer = 0
    Const C_バラ As Integer = 1

    '部門売上TYPE
    Const C_P部門売上 As Integer = 1
    '商品売上TYPE
    Const C_P商品売上 As Integer = 1
    'メーカー売上TYPE
    Const C_Pメーカー売上 As Integer = 1

    ''' <summary>
    ''' メインラインメソッド
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' Starts the message loop on this form; all setup happens in its Load and Shown events.
        Application.Run(New mFrmH2182MT)
    End Sub

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mFrmH2182MT_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        '日商６　共通（名称マスター）
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        ' The staff number set just above, the staff level and the last CSV write path all go into
        ' the shared settings before psb共通終了 runs, so that call sees the values current at exit;
        ' F1 copies the range form's staff number into glngIni担当者 before closing.
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast

        '日商６　共通（初期設定取り込み）
        gobjCommDB.psb共通終了()

        'Close処理
        If mblnDBOpen Then
            ' Only a connection this form opened itself is closed. When Load found mcnnMate
            ' already open, it reused that connection, left mblnDBOpen False, and the connection
            ' stays open here.
            gobjCommDB.mcnnMate.Close()
        End If

        'オブジェクトの解放
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjDbnri = Nothing
        gobjBunri = Nothing
        gobjBumon = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjMaker = Nothing
        gobjRegmf = Nothing
        gobjSystm = Nothing
        gobjClass = Nothing
        gobjEigyo = Nothing
        gFrmMs_Get = Nothing
        gFrm集計明細 = Nothing
        gFrmプリント範囲 = Nothing

    End Sub

    ''' <summary>
    ''' Order matters here: pfc共通開始 loads the shared settings that the Ini values below copy, the
    ''' connection must exist before it is passed to the master objects, and the definition file
    ''' must be parsed before Shown copies the item arrays. Either startup failure shows a message
    ''' and ends the whole process with End.
    ''' </summary>
    Private Sub mFrmH2182MT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'バージョンセット
        gstrVER = "Ver " & Me.ProductVersion
        'アプリケーションパスの保存
        gstrApl_PATH = Application.StartupPath
        gobjCommDB.mstrPATH = gstrApl_PATH

        '日商６　共通（初期設定取り込み）
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            End
        End If

        'Open処理
        If mcnnMate.State = ConnectionState.Closed Then
            ' A closed mcnnMate means no caller opened one: pfcDBOpen opens gobjCommDB's
            ' connection, this form adopts it and sets mblnDBOpen so that FormClosed closes it.
            ' When mcnnMate is already open, the existing connection is pushed into gobjCommDB
            ' instead.
            If gobjCommDB.pfcDBOpen() = False Then
                MsgBox("データベースに接続できませんでした。強制終了いたします。")
                End
            End If
            '接続文字列をセット
            mcnnMate = gobjCommDB.mcnnMate
            'ローカルオープン（他フォーム呼び出し）
            mblnDBOpen = True
        Else
            '接続文字列をセット
            gobjCommDB.mcnnMate = mcnnMate
            mblnDBOpen = False
        End If

        '接続文字列をセット(日商６　共通（名称マスター）)
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjDbnri.mcnnMate = gobjCommDB.mcnnMate
        gobjBunri.mcnnMate = gobjCommDB.mcnnMate
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjMaker.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjKmf.mcnnMate = gobjCommDB.mcnnMate
        gobjClass.mcnnMate = gobjCommDB.mcnnMate
        gobjEigyo.mcnnMate = gobjCommDB.mcnnMate
        gobjRegmf.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate
        gFrm集計明細.gcnnMate = gobjCommDB.mcnnMate
        gFrmプリント範囲.mcnnMate = gobjCommDB.mcnnMate

        '初期設定値(日商６　共通（名称マスター）)
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjDbnri.mobjcommDB = gobjCommDB
        gobjBunri.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjMaker.mobjcommDB = gobjCommDB
        gobjRegmf.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB
        gobjSyohn.mobjcommDB = gobjCommDB
        gobjKmf.mobjcommDB = gobjCommDB
        gobjClass.mobjcommDB = gobjCommDB
        gobjEigyo.mobjcommDB = gobjCommDB

        '初期設定値(プリント範囲)
        gFrmプリント範囲.gobjCommDB = gobjCommDB

        'ｼｽﾃﾑ日付取得
        gobjCommDB.pfcGetSysdate()
        ' The start date and time are captured once, from gobjCommDB after pfcGetSysdate, at the
        ' moment the program loads.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        '初期設定値取り込み
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintInt複数起動 = gobjCommDB.Xml初期設定.Xml複数起動
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG

        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo

        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索
        gintIni処理店舗 = gobjCommDB.Xml初期設定.Xml処理店舗
        gstrIniプリンター = gobjCommDB.Xml初期設定.Xmlプリンター
        gintIni週開始曜日 = gobjCommDB.Xml初期設定.Xml週開始曜日

        'プログラミング処理
        'コマンド取得
        mstrCommand = Command()

        'Xmlファイル読み込み
        subXml_画面定義_Read()
        ' A definition file that can't be read has closed this form: nothing more to load.
        If IsDisposed Then Exit Sub

        'クリア
        gobjSystm.subシステム_Clear_All()

        '会社コードのセット
        gobjSystm.mudtSYSTM(0).mintKAISYA = gintIni会社

        ' fncシステム_get reads the system master for the company set just above. The fiscal start
        ' month and closing day it yields feed every later date-range calculation through gint期首
        ' and gint締日.
        gobjSystm.fncシステム_get()
        gint期首 = gobjSystm.mudtSYSTM(0).mintHAJIME
        gint締日 = gobjSystm.mudtSYSTM(0).mintSIME

        '作成中段ＲＳ設定処理
        subMainDataTable_Set()

    End Sub

    ''' <summary>
    ''' 画面初期表示へ移行後の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmH2182MT_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        'イベントの設定
        Dim intI As Integer
        ' Closed during Load (see subXml_画面定義_Read): the range form isn't opened.
        If IsDisposed Then Exit Sub
        ' The range form is the entry screen for this report. Before it is shown, all its events
        ' are wired to the handlers below, the parsed definitions are handed over, and the header
        ' and key bar are set up.
        With gFrmプリント範囲

            '値設定
            AddHandler .Frmプリント範囲_Out, AddressOf Me.gFrmプリント範囲_Out
            ' The calendar form's Out event is routed to the same handler, so function keys
            ' pressed on the calendar are dispatched by the same Select Case as those on the range
            ' form.
            AddHandler Frmカレンダー.Frmプリント範囲_Out, AddressOf Me.gFrmプリント範囲_Out
            AddHandler .Frmプリント範囲_ShownGo, AddressOf Me.gFrmプリント範囲_ShownGo
            AddHandler .Frmプリント範囲_Disp_New_Go, AddressOf Me.gFrmプリント範囲_Disp_New_Go
            AddHandler .Frmプリント範囲_TxtIn, AddressOf Me.gFrmプリント範囲_TxtIn
            AddHandler .Frmプリント範囲_Lost, AddressOf Me.gFrmプリント範囲_Lost
            AddHandler .Frmプリント範囲_Got, AddressOf Me.gFrmプリント範囲_Got
            AddHandler .Frmプリント範囲_Txtchg, AddressOf Me.gFrmプリント範囲_TxtChg
            AddHandler .Frmプリント範囲_Rbn1Chg, AddressOf Me.gFrmプリント範囲_Rbn1Chg
            AddHandler .Frmプリント範囲_Rbn2Chg, AddressOf Me.gFrmプリント範囲_Rbn2Chg
            AddHandler .Frmプリント範囲_Rbn3Chg, AddressOf Me.gFrmプリント範囲_Rbn3Chg
            AddHandler .Frmプリント範囲_Chk1Chg, AddressOf Me.gFrmプリント範囲_Chk1Chg
            AddHandler .Frmプリント範囲_Chk2chg, AddressOf Me.gFrmプリント範囲_Chk2Chg
            AddHandler .Frmプリント範囲_Chk3chg, AddressOf Me.gFrmプリント範囲_Chk3Chg

            ' The range form receives the relative definition path, not the resolved one held in
            ' mstrXml画面定義_File.
            .mstr画面定義_File = mstr画面定義_File

            'オリジナルコマンドラインパラメータ編集
            ReDim .gudtCommandData(UBound(gudtCommandData) + 1)
            .gudtCommandData = gudtCommandData
            ReDim .gudtチェックボックス項目Data(UBound(gudtチェックボックス項目Data) + 1)
            .gudtチェックボックス項目Data = gudtチェックボックス項目Data
            ReDim .gudtラジオボックス項目Data(UBound(gudtラジオボックス項目Data) + 1)
            .gudtラジオボックス項目Data = gudtラジオボックス項目Data
            ReDim .gudt項目Data(UBound(gudt項目Data) + 1)
            .gudt項目Data = gudt項目Data

            '項目の設定
            gHeaderTitle = Trim(gudt項目Data(0).mstrMemo1)
            .Text = " "
            'コントロールボックステキスト
            .CntHP.mcntHP_Init()
            .CntHP.mcntHP_NAME(0) = gHeaderTitle
            .CntHP.mcntHP_NAME(1) = gstrPGMID
            .CntHP.mcntHP_NAME(2) = gstrVER
            .CntHP.mcntHP_NAME(3) = "店舗番号:"
            .CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "00000")
            .CntHP.mcntHP_NAME(5) = "端末番号:"
            .CntHP.mcntHP_NAME(6) = Format(gintIni端末, "00000")
            .CntHP.mcntHP_NAME(7) = "担当者:"
            .CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
            '「プリンター」
            If Len(Trim(mXml画面定義.Xmlプリンター)) > 0 Then
                ' A blank printer entry leaves header slot 11 as mcntHP_Init left it.
                .CntHP.mcntHP_NAME(11) = mXml画面定義.Xmlプリンター
            End If
            .CntHP.mcntHP_Disp()

            .CntFP.mcntFP_Init()
            'ファンクション/ボタンキー設定
            .CntFP.mcntFPintF_FUNC(0) = True
            .CntFP.mcntFPintF_FUNC(C_F終了) = True
            .CntFP.mcntFPstrL_NAME(C_F終了) = "F1"
            .CntFP.mcntFPstrB_NAME(C_F終了) = "終了"
            .CntFP.mcntFPcolBColor(C_F終了) = Color.LightCoral
            .CntFP.mcntFPcolFColor(C_F終了) = Color.Black
            .CntFP.mcntFPintF_FUNC(C_F中止) = False
            .CntFP.mcntFPstrL_NAME(C_F中止) = "F3"
            .CntFP.mcntFPstrB_NAME(C_F中止) = "中止"
            .CntFP.mcntFPcolBColor(C_F中止) = Color.LightPink
            .CntFP.mcntFPcolFColor(C_F中止) = Color.Red
            .CntFP.mcntFPintF_FUNC(C_F印刷) = True
            .CntFP.mcntFPstrL_NAME(C_F印刷) = "F5"
            .CntFP.mcntFPstrB_NAME(C_F印刷) = "表示"
            .CntFP.mcntFPcolBColor(C_F印刷) = gcolB表示
            .CntFP.mcntFPcolFColor(C_F印刷) = gcolF表示
            .CntFP.mcntFPintF_FUNC(C_F即印刷) = True
            .CntFP.mcntFPstrL_NAME(C_F即印刷) = "F6"
            .CntFP.mcntFPstrB_NAME(C_F即印刷) = "即印字"
            .CntFP.mcntFPcolBColor(C_F即印刷) = gcolB即印字
            .CntFP.mcntFPcolFColor(C_F即印刷) = gcolF即印字
            .CntFP.mcntFPintF_FUNC(C_FＰＤＦ) = True
            .CntFP.mcntFPstrL_NAME(C_FＰＤＦ) = "F7"
            .CntFP.mcntFPstrB_NAME(C_FＰＤＦ) = "ＰＤＦ"
            .CntFP.mcntFPcolBColor(C_FＰＤＦ) = gcolBＰＤＦ
            .CntFP.mcntFPcolFColor(C_FＰＤＦ) = gcolFＰＤＦ
            .CntFP.mcntFPintF_FUNC(C_FＣＳＶ) = False
            .CntFP.mcntFPstrL_NAME(C_FＣＳＶ) = "F8"
            .CntFP.mcntFPstrB_NAME(C_FＣＳＶ) = "ＣＳＶ"
            .CntFP.mcntFPcolBColor(C_FＣＳＶ) = gcolBＣＳＶ
            .CntFP.mcntFPcolFColor(C_FＣＳＶ) = gcolFＣＳＶ

            .CntFP.mcntFPintF_FUNC(C_F検索) = False
            .CntFP.mcntFPstrL_NAME(C_F検索) = "F11"
            .CntFP.mcntFPstrB_NAME(C_F検索) = "商品検索"
            .CntFP.mcntFPcolBColor(C_F検索) = gcolBＣＳＶ
            .CntFP.mcntFPcolFColor(C_F検索) = gcolFＣＳＶ

            .CntFP.mcntFPintF_FUNC(C_F実行) = True
            .CntFP.mcntFPstrL_NAME(C_F実行) = "F12"
            .CntFP.mcntFPstrB_NAME(C_F実行) = "実行"
            .CntFP.mcntFPcolBColor(C_F実行) = Color.White
            .CntFP.mcntFPcolFColor(C_F実行) = Color.Black
            .CntFP.mcntFPintF_FUNC(C_F担当) = False
            .CntFP.mcntFPstrL_NAME(C_F担当) = "F1 "
            .CntFP.mcntFPstrB_NAME(C_F担当) = "担当者"
            .CntFP.mcntFPcolBColor(C_F担当) = Color.LightGray
            .CntFP.mcntFPcolFColor(C_F担当) = Color.Black

            .CntFP.mcntFPintF_FUNC(C_F設定) = False
            .CntFP.mcntFPstrL_NAME(C_F設定) = "F5 "
            .CntFP.mcntFPstrB_NAME(C_F設定) = "設定"
            .CntFP.mcntFPcolBColor(C_F設定) = Color.LightGray
            .CntFP.mcntFPcolFColor(C_F設定) = Color.Black

            '画面用ファンクション配列に格納
            For intI = 1 To 24
                .Fkey(intI) = .CntFP.mcntFPintF_FUNC(intI)
            Next

            'ファンクション/ボタンキー表示
            .CntFP.cntsubFP_Disp(1)

            '実行チェック用フラグ
            .mblnChk_Cancel = False

            '担当者コントロール設定
            .CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
            .CntHP.mcntHP_Disp()

            ''enable/disable設定
            .Fkey(C_F終了) = True                               '「Ｆ１：終了」
            .Fkey(C_F中止) = True                               '「Ｆ３：中止」
            .Fkey(C_F印刷) = False                              '「Ｆ５： 」
            .Fkey(C_F即印刷) = False                            '「Ｆ６：即印刷」
            .Fkey(C_FＰＤＦ) = False                            '「Ｆ７：ＰＤＦ」
            .Fkey(C_FＣＳＶ) = False                            '「Ｆ８：ＣＳＶ」
            .Fkey(C_F検索) = False
            .Fkey(C_F担当) = True
            .Fkey(C_F設定) = True
            Call .subFkey_Function()

            ' ShowDialog blocks until the range form closes, which F1 does through its Close. Only
            ' then does this form close, which runs FormClosed and ends Application.Run.
            .ShowDialog()
            Me.Close()

        End With  'プリント範囲

    End Sub

    '**************************************************
    'タイトル名称：サブルーチン
    '**************************************************
    '機能：コマンドライン引数処理
    '***************************************************
    Private Sub subCommand_処理()

        'コマンドラインデータセット＆処理

    End Sub

    ''' <summary>
    ''' 画面定義ファイルを読み込む
    ''' </summary>
    Private Sub subXml_画面定義_Read()

        ' Resolves the definition path, then either deserializes the file or, when it is absent,
        ' writes and uses the built-in defaults; on either success path subXml_to_項目Data fills the
        ' global arrays. A file that fails to deserialize or convert shows message 90 and closes
        ' this form, which Load and Shown detect through IsDisposed.
        Dim objFileStream As StreamReader
        Dim ex As Exception
        Dim objData As clsCommDB.mclsCommDB

        '1:オフライン 0:オンライン
        '0:共通 1:個別を追加
        objData = gobjCommDB
        With objData

            ' gintSYS_TYPE 1 looks first in the system directory and falls back to the startup
            ' path when no file exists there; any other value uses the startup path directly. The
            ' default file is therefore written to the startup path whenever the system-directory
            ' copy was missing.
            If objData.gintSYS_TYPE = 1 Then
                'ローカル用ユーザー階層を設定
                mstrXml画面定義_File = objData.mstrSYSTEM_DIR & mstr画面定義_File
                '定義ファイルが存在しない場合共通フォルダから開く
                If File.Exists(mstrXml画面定義_File) = False Then
                    mstrXml画面定義_File = gstrApl_PATH & mstr画面定義_File
                End If
            Else
                mstrXml画面定義_File = gstrApl_PATH & mstr画面定義_File
            End If

        End With

        'Xmlファイルがある場合
        If File.Exists(mstrXml画面定義_File) Then
            ' Both the success path and the Catch path close the reader, the Catch path doing so
            ' before it closes the form.
            objFileStream = New StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                '逆シリアル化
                mXml画面定義 = CType(serializer.Deserialize(objFileStream), XmlData)
                'ファイルクローズ
                objFileStream.Close()
                'デフォルト値セット
                subXml_to_項目Data()

            Catch ex
                With objData   'gobjCommDB

                    If .FncGET_MSG(90, 90) = True Then
                        MsgBox(.mstrMsg_1)
                    End If

                End With  'gobjCommDB

                objFileStream.Close()
                ' Closing the form while Load is still running disposes it; Load checks IsDisposed
                ' right after this call and stops, and Shown returns at once.
                Me.Close()
            End Try

            'Xmlファイルがない場合
        Else

            'Xmlダミーファイル編集
            subXML_NoFile()
            'デフォルト値セット
            subXml_to_項目Data()

        End If

    End Sub

    ''' <summary>
    ''' Xmlファイルがない場合ダミーファイルを作成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subXML_NoFile()

        ' Fills every XmlData member with a default row, then serializes the result to
        ' mstrXml画面定義_File, overwriting it in Shift_JIS, so later runs read the file. Item rows
        ' follow the field order listed in Xml名称: 0 Dummy, 1 caption, 2 use flag, 3 key, 4 and 5 X
        ' and Y, 6 tab index, 7 tab stop, 8 Home, 9 order, 10 note flag, 11 note text, 12 to-text
        ' flag, 13 and 14 initial From and To, 15 max bytes, 16 copy flag, 17 Memo1, 18 Memo2.
        Dim objFileStream As StreamWriter

        '*** ★のみ変更する必要があります★ ***

        '項目定義（1～）
        'Name(Dummyとする),スクリーン名称,使用フラグ,F？キー,X座標,Y座標,TabIndex,タブストップ,ファンクションキー,ソート順,注釈表示フラグ,注釈内容,全角半角指定,(数字)初期値FROM,(数字)初期値TO,最大入力サイズ
        'メモ①,メモ②
        '1:必須 0:任意/仕入先は必須だが0で設定/商品設定は場合により必須　★
        mXml画面定義.Xml名称 = "Dummy,Name           ,Flag,Key,PosX,PosY,Inde,Tabs,Home,Order,Note,NoteContents          ,ToTxtFlag,InitFrom,     InitTo       ,NnsMaxByte,CopyFlag,Memo1                                                      ,Memo2,"
        'どれか一つでも必要項目があれば、行追加して入れる事　★
        'XXの部分に(F?キー,プリント用のタイトル,使用フラグ)　★
        mXml画面定義.Xmlタイトル = "Dummy,           ,0001,000,0000,0000,0000,0000,0999,00000,0000,                      ,000000000,0000000000000,0000000000000,0000000000,00000000,月間売上表Ａ(ｶﾚﾝﾀﾞｰ)                                   ,月間売上表Ａ(締日)    ,"
        ' Field 2 is the use flag. In these defaults 店舗, 年月, 日付, 部門, メーカー, 商品 and 年月日 are 0001 and
        ' the rest are 0000; sub集計明細_共通項目作成 tests it as mintFlag = 1 only for store, department,
        ' product and maker.
        mXml画面定義.Xml店舗 = "Dummy,店舗コード*:   ,0001,001,0220,0100,0001,0001,0003,00001,0000,店舗                  ,000000001,0000000000000,0000000099999,0000000005,00000001,店舗を設定してください。　０－９９９９９                   ,                  ,"
        mXml画面定義.Xml年月 = "Dummy,基準年月*:     ,0001,002,0220,0150,0002,0001,0900,00000,0002,年月                  ,000000000,0000000000000,0000000999999,0000000008,00000000,年月を設定してください。                                   ,                  ,"
        mXml画面定義.Xml日付 = "Dummy,　開始日 :     ,0001,003,0220,0180,0003,0000,0900,00000,0002,日付                  ,000000000,0000000000000,0000099999999,0000000008,00000000,日付を設定してください。                                   ,                  ,"
        mXml画面定義.Xml大分類 = "Dummy,大分類*:     ,0000,004,0220,0232,0000,0001,0007,00000,0000,大分類                ,000000001,0000000000000,0000000009999,0000000004,00000001,大分類を設定してください。　０－９９９９                   ,                  ,"
        mXml画面定義.Xml分類 = "Dummy,分類*:         ,0000,005,0220,0232,0000,0001,0006,00000,0000,分類                  ,000000001,0000000000000,0000000009999,0000000004,00000001,分類を設定してください。　０－９９９９                     ,                  ,"
        mXml画面定義.Xml部門 = "Dummy,部門*:         ,0001,006,0220,0300,0005,0001,0005,00001,0000,部門                  ,000000001,0000000000000,0000000009999,0000000004,00000001,部門を設定してください。　０－９９９９                     ,                  ,"
        mXml画面定義.Xml仕入先 = "Dummy,仕入先*:     ,0000,007,0220,0438,0000,0001,0008,00001,0000,仕入先                ,000000001,0000000000000,0000000999999,0000000006,00000001,仕入先を設定してください。　０－９９９９９９               ,                  ,"
        mXml画面定義.Xmlメーカー = "Dummy,メーカー*: ,0001,008,0220,0350,0006,0001,0009,00001,0000,メーカー              ,000000000,0000000000000,0000999999999,0000000009,00000001,メーカーを設定してください。　０－９９９９９９９９９       ,                  ,"
        ' Fields 13 and 14 give the initial From and To. For 商品, the To value 9999999999999 has 13
        ' digits, matching the maximum input size of 0000000013 in field 15.
        mXml画面定義.Xml商品 = "Dummy,商品:          ,0001,009,0220,0400,0007,0001,0999,00001,0000,商品　　              ,000000000,0000000000000,9999999999999,0000000013,00000001,商品を設定してください。　０－９９９９９９９９９           ,                  ,"
        mXml画面定義.Xml得意先 = "Dummy,得意先*:     ,0000,010,0220,0554,0000,0001,0022,00001,0000,得意先　              ,000000001,0000000000000,9999999999999,0000000013,00000001,得意先を設定してください。　０－９９９９９９９９９         ,                  ,"
        mXml画面定義.Xml担当者 = "Dummy,担当者*:   　,0000,011,0220,0234,0000,0001,0014,00001,0000,担当者　　            ,000000001,0000000000000,0000000099999,0000000005,00000001,担当者を設定してください。　０－９９９９９９９９９         ,                  ,"
        mXml画面定義.Xmlクラス = "Dummy,クラス*:   　,0000,012,0220,0432,0008,0001,0023,00001,0000,クラス　　            ,000000001,0000000000000,0000000009999,0000000004,00000001,クラスを設定してください。　０－９９９９                   ,                  ,"
        mXml画面定義.Xml委託 = "Dummy,委託   :     　,0000,013,0220,0554,0000,0001,0999,00001,0000,委託　　　            ,000000001,0000000000000,0000000000009,0000000001,00000001,委託を設定してください。　０－９  　　               　　　,                  ,"
        mXml画面定義.Xmlレポート = "Dummy,レポート : ,0000,014,0220,0482,0009,0001,0999,00001,0000,レポート　            ,000000001,0000000000000,0000000009999,0000000004,00000001,レポート番号を設定してください。　０－９９９９  　　       ,                  ,"
        mXml画面定義.Xmlレジ = "Dummy,レジ番号 :     ,0000,015,0220,0480,0010,0001,0999,00001,0000,レジ番号　            ,000000001,0000000000000,0000000009999,0000000004,00000001,レジ番号を設定してください。　０－９９９９  　　      　　 ,                  ,"
        ' 年月日 reuses key 002 like 年月. sub開始日付_Set fills this comparison start date with the period
        ' start moved back one year.
        mXml画面定義.Xml年月日 = "Dummy,比較開始日*: ,0001,002,0220,0205,0004,0000,0900,00000,0002,年月                  ,000000000,0000000000000,0000000999999,0000000008,00000000,年月を設定してください。                                   ,                  ,"

        ' Checkbox rows use another layout. Field 0 is not read, 1 is a flag, 2 the group caption,
        ' 3 to 6 the group's X, Y, width and height, then six blocks of four from field 7: state,
        ' X, Y and caption. A state of 2 makes that box start checked, and neither default row has
        ' one.
        mXml画面定義.Xmlチェック1 = "使用禁止,0,プリント店舗  ,220,520,590,062,1,152,024,個別店舗  ,1,388,024,店舗合計  ,0,588,024,NotUse    ,0,788,024,NotUse    ,0,588,024,NotUse    ,0,588,024,box6    ,,,"
        mXml画面定義.Xmlチェック2 = "使用禁止,0,プリント店舗  ,222,400,590,062,1,152,024,個別店舗  ,1,388,024,店舗合計  ,0,588,024,NotUse    ,0,788,024,NotUse    ,0,588,024,NotUse    ,0,588,024,box6    ,,,"

        ' Radio rows use the checkbox layout, but only the first block whose state is 2 is
        ' preselected. For ラジオ1, field 7 is 2, so 部門範囲 starts selected; for ラジオ3, field 7 is 1 and
        ' field 11 is 2, so the second button, 締日単位, starts selected.
        mXml画面定義.Xmlラジオ1 = "　Use     ,1,対象項目  　  ,020,114,190,180,2,040,040,部門範囲  ,1,040,080,商品指定  ,1,040,120,ﾒｰｶｰ指定  ,0,040,150,クラス別  ,0,588,024,NotUse    ,0,588,024,NotUse  ,,,"
        mXml画面定義.Xmlラジオ2 = "　使用禁止,0,対象カレンダー,020,114,190,220,1,040,040,部　門    ,1,040,080,商　品    ,1,040,120,メーカー  ,0,040,160,４半期    ,0,040,200,年　次    ,1,040,240,期間指定,,,"
        mXml画面定義.Xmlラジオ3 = "　Use     ,1,月範囲は      ,220,480,590,062,1,152,024,カレンダー,2,338,024,締日単位  ,0,040,110,NotUse    ,0,040,150,NotUse    ,0,040,190,NotUse    ,0,060,240,NotUse  ,,,"

        '項目定義（1～15）
        '左詰め(半角の場合空白で詰める)　★
        mXml画面定義.Xml帳票ヘッダーA = "Dummy,    ,        ,         ,        ,        ,      ,日売上,        ,        ,      ,週売上,        ,        ,      ,月売上,,,,,,,,,,,,,,,,,"
        ' Header rows hold column captions from field 1 on. sub帳票ヘッダー項目定義変換処理 reads fields 1 to
        ' 30, so every header row needs at least 31 comma-separated fields.
        mXml画面定義.Xml帳票ヘッダーB = "Dummy,    ,        ,         ,        ,        ,      ,      ,        ,        ,      ,      ,        ,        ,      ,      ,,,,,,,,,,,,,,,,,"
        mXml画面定義.Xml帳票ヘッダーC = "Dummy,商品,商品名称,売上数量,売上金額,構成比,前年比,売上数量,売上金額,構成比,前年比,売上数量,売上金額,構成比,前年比,,,,,,,,,,,,,,,,,"
        mXml画面定義.Xml帳票ヘッダーD = "Dummy,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,"

        'プリンター項目（末尾に追加する） ★
        mXml画面定義.Xmlプリンター = ""
        '***************************************************

        '初期ファイルを作成する
        objFileStream = New StreamWriter(mstrXml画面定義_File, False, Shift_JIS)

        '生成したXMLデータをファイル保存
        serializer.Serialize(objFileStream, mXml画面定義)

        'クローズ
        objFileStream.Close()

    End Sub

    '*********************************************************************************
    '機能      : XmlファイルからＰＣＭデータへ設定をセット
    '
    '返り値    : なし
    '
    '機能説明  : 
    '
    '備考      : 
    '*********************************************************************************
    Private Sub subXml_to_項目Data()
        ' Splits each XmlData row on commas and passes the array to the matching converter with
        ' its target index: item rows go to gudt項目Data with the title at 0, checkbox rows to 1 and
        ' 2, radio rows to 1 to 3, and header rows A to D to 1 to 4. The split is plain, so a
        ' comma inside a caption would shift every later field of that row.
        Dim strSvrData As String
        Dim strData() As String

        gudt項目Data(0).mintHome = 14

        'タイトル
        strSvrData = mXml画面定義.Xmlタイトル
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, 0)

        '店舗
        strSvrData = mXml画面定義.Xml店舗
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_店舗)

        '年月
        strSvrData = mXml画面定義.Xml年月
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_年月)

        '日付
        strSvrData = mXml画面定義.Xml日付
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_日付)

        '大分類
        strSvrData = mXml画面定義.Xml大分類
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_大分)

        '分類
        strSvrData = mXml画面定義.Xml分類
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_分類)

        '部門
        strSvrData = mXml画面定義.Xml部門
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_部門)

        '仕入先
        strSvrData = mXml画面定義.Xml仕入先
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_仕入先)


        'メーカー
        strSvrData = mXml画面定義.Xmlメーカー
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_メーカー)

        '商品
        strSvrData = mXml画面定義.Xml商品
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_商品)

        '得意先
        strSvrData = mXml画面定義.Xml得意先
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_得意先)

        '担当者
        strSvrData = mXml画面定義.Xml担当者
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_担当者)

        'クラス
        strSvrData = mXml画面定義.Xmlクラス
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_クラス)

        '委託
        strSvrData = mXml画面定義.Xml委託
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_委託)

        'レポート
        strSvrData = mXml画面定義.Xmlレポート
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_レポート)

        'レジ
        strSvrData = mXml画面定義.Xmlレジ
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_レジ)

        '年月日
        strSvrData = mXml画面定義.Xml年月日
        strData = Split(strSvrData, ",")
        sub各項目定義変換処理(strData, C_年月日)

        'チェック1
        strSvrData = mXml画面定義.Xmlチェック1
        strData = Split(strSvrData, ",")
        subチェックボックス定義変換処理(strData, C_チェック1)

        'チェック2
        strSvrData = mXml画面定義.Xmlチェック2
        strData = Split(strSvrData, ",")
        subチェックボックス定義変換処理(strData, C_チェック2)

        'ラジオ1
        strSvrData = mXml画面定義.Xmlラジオ1
        strData = Split(strSvrData, ",")
        subラジオボックス定義変換処理(strData, C_ラジオ1)

        'ラジオ2
        strSvrData = mXml画面定義.Xmlラジオ2
        strData = Split(strSvrData, ",")
        subラジオボックス定義変換処理(strData, C_ラジオ2)

        'ラジオ3
        strSvrData = mXml画面定義.Xmlラジオ3
        strData = Split(strSvrData, ",")
        subラジオボックス定義変換処理(strData, C_ラジオ3)

        '帳票ヘッダーA
        strSvrData = mXml画面定義.Xml帳票ヘッダーA
        strData = Split(strSvrData, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー1)

        '帳票ヘッダーB
        strSvrData = mXml画面定義.Xml帳票ヘッダーB
        strData = Split(strSvrData, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー2)

        '帳票ヘッダーC
        strSvrData = mXml画面定義.Xml帳票ヘッダーC
        strData = Split(strSvrData, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー3)

        '帳票ヘッダーD
        strSvrData = mXml画面定義.Xml帳票ヘッダーD
        strData = Split(strSvrData, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー4)

        'プリンター
        gstrPrinterNm = mXml画面定義.Xmlプリンター

        'Commandデータのセット(変数)
        strData = Split(mstrCommand, ",")
        ' mstrCommand was read in Load before the definition file, so the command-line values are
        ' already available here.
        subＣｏｍｍａｎｄ項目定義変換処理(strData)


    End Sub

    '**************************************************
    'タイトル名称：サブルーチン
    '**************************************************
    '機能：各項目定義変換
    '引数：項目定義格納場所パラメータ
    '戻値：Xmlデータから取り込んだＰＣＭデータ
    '***************************************************
    Private Sub subＣｏｍｍａｎｄ項目定義変換処理(ByVal strData() As String)

        ' Fields 0 to 4 of the command line go to gudtCommandData(1) to (5), shifted up by one.
        ' Fields after the fifth are ignored, and a shorter command line leaves the remaining
        ' entries unchanged.
        Dim intI As Integer

        For intI = 0 To strData.GetUpperBound(0)

            Select Case intI

                Case 0
                    gudtCommandData(1).mstrConnand = strData(0)
                Case 1
                    gudtCommandData(2).mstrConnand = strData(1)
                Case 2
                    gudtCommandData(3).mstrConnand = strData(2)
                Case 3
                    gudtCommandData(4).mstrConnand = strData(3)
                Case 4
                    gudtCommandData(5).mstrConnand = strData(4)

            End Select
        Next

    End Sub

    '*********************************************************************************
    '機能      : 各項目定義変換
    '
    '返り値    : なし
    '
    '機能説明  : 
    'Xmlデータから取り込んだ文字配列(strData() As String)さらにintI番目の項目を
    'PCMデータに格納する
    '
    '備考      : 
    '*********************************************************************************
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' Stores captions 1 to 30 of one header row; field 0 is skipped. A row with fewer than 31
        ' fields throws IndexOutOfRangeException on the first missing index, which inside
        ' subXml_画面定義_Read's Try ends in message 90 and the form closing.
        With gudt帳票ヘッダー項目Data(intI)
            .mstrHeaderNm1 = strData(1)
            .mstrHeaderNm2 = strData(2)
            .mstrHeaderNm3 = strData(3)
            .mstrHeaderNm4 = strData(4)
            .mstrHeaderNm5 = strData(5)
            .mstrHeaderNm6 = strData(6)
            .mstrHeaderNm7 = strData(7)
            .mstrHeaderNm8 = strData(8)
            .mstrHeaderNm9 = strData(9)
            .mstrHeaderNm10 = strData(10)
            .mstrHeaderNm11 = strData(11)
            .mstrHeaderNm12 = strData(12)
            .mstrHeaderNm13 = strData(13)
            .mstrHeaderNm14 = strData(14)
            .mstrHeaderNm15 = strData(15)
            .mstrHeaderNm16 = strData(16)
            .mstrHeaderNm17 = strData(17)
            .mstrHeaderNm18 = strData(18)
            .mstrHeaderNm19 = strData(19)
            .mstrHeaderNm20 = strData(20)
            .mstrHeaderNm21 = strData(21)
            .mstrHeaderNm22 = strData(22)
            .mstrHeaderNm23 = strData(23)
            .mstrHeaderNm24 = strData(24)
            .mstrHeaderNm25 = strData(25)
            .mstrHeaderNm26 = strData(26)
            .mstrHeaderNm27 = strData(27)
            .mstrHeaderNm28 = strData(28)
            .mstrHeaderNm29 = strData(29)
            .mstrHeaderNm30 = strData(30)
        End With

    End Sub

    '**************************************************
    'タイトル名称：サブルーチン
    '**************************************************
    '機能：チェックボックス定義変換処理
    '引数：項目定義格納場所パラメータ
    '戻値：Xmlデータから取り込んだＰＣＭデータ
    '***************************************************
    Private Sub subチェックボックス定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' With Option Strict Off, the string fields are assigned to numeric and flag members by
        ' implicit conversion, so a non-numeric value in a numeric position throws while loading.
        ' After the copy, each block whose state field is 2 gets its _Chk set; the six checks are
        ' independent, so several boxes can start checked.
        With gudtチェックボックス項目Data(intI)
            .mintFlag = strData(1)
            .mstrGbxNm = strData(2)
            .mintLocationX = strData(3)
            .mintLocationY = strData(4)
            .mintSizeWidth = strData(5)
            .mintSizeHeight = strData(6)
            .mblnchkNm1Flag = strData(7)
            .mintchkNm1_X = strData(8)
            .mintchkNm1_Y = strData(9)
            .mstrchkNm1 = strData(10)
            .mblnchkNm2Flag = strData(11)
            .mintchkNm2_X = strData(12)
            .mintchkNm2_Y = strData(13)
            .mstrchkNm2 = strData(14)
            .mblnchkNm3Flag = strData(15)
            .mintchkNm3_X = strData(16)
            .mintchkNm3_Y = strData(17)
            .mstrchkNm3 = strData(18)
            .mblnchkNm4Flag = strData(19)
            .mintchkNm4_X = strData(20)
            .mintchkNm4_Y = strData(21)
            .mstrchkNm4 = strData(22)
            .mblnchkNm5Flag = strData(23)
            .mintchkNm5_X = strData(24)
            .mintchkNm5_Y = strData(25)
            .mstrchkNm5 = strData(26)
            .mblnchkNm6Flag = strData(27)
            .mintchkNm6_X = strData(28)
            .mintchkNm6_Y = strData(29)
            .mstrchkNm6 = strData(30)

            If CInt(strData(7)) = 2 Then
                .mblnchkNm1_Chk = True
            End If

            If CInt(strData(11)) = 2 Then
                .mblnchkNm2_Chk = True
            End If

            If CInt(strData(15)) = 2 Then
                .mblnchkNm3_Chk = True
            End If

            If CInt(strData(19)) = 2 Then
                .mblnchkNm4_Chk = True
            End If

            If CInt(strData(23)) = 2 Then
                .mblnchkNm5_Chk = True
            End If

            If CInt(strData(27)) = 2 Then
                .mblnchkNm6_Chk = True
            End If

        End With

    End Sub

    '**************************************************
    'タイトル名称：サブルーチン
    '**************************************************
    '機能：ラジオボックス定義変換処理
    '引数：項目定義格納場所パラメータ
    '戻値：Xmlデータから取り込んだＰＣＭデータ
    '***************************************************
    Private Sub subラジオボックス定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' Same copy as the checkbox converter. The difference is the ElseIf chain below, which
        ' marks at most one button, the first block whose state is 2; when no state is 2, no _Chk
        ' flag is set here.
        With gudtラジオボックス項目Data(intI)
            .mintFlag = strData(1)
            .mstrGbxNm = strData(2)
            .mintLocationX = strData(3)
            .mintLocationY = strData(4)
            .mintSizeWidth = strData(5)
            .mintSizeHeight = strData(6)
            .mblnchkNm1Flag = strData(7)
            .mintchkNm1_X = strData(8)
            .mintchkNm1_Y = strData(9)
            .mstrchkNm1 = strData(10)
            .mblnchkNm2Flag = strData(11)
            .mintchkNm2_X = strData(12)
            .mintchkNm2_Y = strData(13)
            .mstrchkNm2 = strData(14)
            .mblnchkNm3Flag = strData(15)
            .mintchkNm3_X = strData(16)
            .mintchkNm3_Y = strData(17)
            .mstrchkNm3 = strData(18)
            .mblnchkNm4Flag = strData(19)
            .mintchkNm4_X = strData(20)
            .mintchkNm4_Y = strData(21)
            .mstrchkNm4 = strData(22)
            .mblnchkNm5Flag = strData(23)
            .mintchkNm5_X = strData(24)
            .mintchkNm5_Y = strData(25)
            .mstrchkNm5 = strData(26)
            .mblnchkNm6Flag = strData(27)
            .mintchkNm6_X = strData(28)
            .mintchkNm6_Y = strData(29)
            .mstrchkNm6 = strData(30)

            If CInt(strData(7)) = 2 Then
                .mblnchkNm1_Chk = True
            ElseIf CInt(strData(11)) = 2 Then
                .mblnchkNm2_Chk = True
            ElseIf CInt(strData(15)) = 2 Then
                .mblnchkNm3_Chk = True
            ElseIf CInt(strData(19)) = 2 Then
                .mblnchkNm4_Chk = True
            ElseIf CInt(strData(23)) = 2 Then
                .mblnchkNm5_Chk = True
            ElseIf CInt(strData(27)) = 2 Then
                .mblnchkNm6_Chk = True
            End If

        End With


    End Sub

    '*********************************************************************************
    '機能      : 各項目定義変換
    '
    '返り値    : なし
    '
    '機能説明  : 
    'Xmlデータから取り込んだ文字配列(strData() As String)さらにintI番目の項目を
    'PCMデータに格納する
    '
    '備考      : 
    '*********************************************************************************
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' Copies fields 1 to 18 in the order Xml名称 names them; field 0 and any fields after 18,
        ' such as the empty one after the trailing comma, are ignored. Implicit conversion turns
        ' numeric text into numbers, so 0000000099999 in the 店舗 row becomes an mlngInitTo of
        ' 99999.
        With gudt項目Data(intI)
            .mstrName = strData(1)
            .mintFlag = strData(2)
            .mintKey = strData(3)
            .mintPosX = strData(4)
            .mintPosY = strData(5)
            .mintIndex = strData(6)
            .mintTabStop = strData(7)
            .mintHome = strData(8)
            .mintOrder = strData(9)
            .mintNoteFlag = strData(10)
            .mstrNoteContents = strData(11)
            .mintToTxtFlag = strData(12)
            .mlngInitFrom = strData(13)
            .mlngInitTo = strData(14)
            .mintNnsMaxByte = strData(15)
            .mintCopyFlag = strData(16)
            .mstrMemo1 = strData(17)
            .mstrMemo2 = strData(18)
        End With


    End Sub

#Region "画面項目EnterAfter処理"

    ''' <summary>
    ''' 項目抜け後にマスター取得(Frmロック解除設定用)
    ''' </summary>
    ''' <param name="e">項目INDEX</param>
    ''' <remarks></remarks>
    Public Sub gFrmプリント範囲_TxtIn(e As Integer)
    End Sub
    ''' <summary>
    ''' Runs once the range form is shown. With the calendar option rbn3_1 checked, the month field
    ''' gets the current month and the start date becomes that month's first day. In every case the
    ''' start date field is made read-only and its picker hidden, so the date is not typed in
    ''' directly, and focus moves to the store field.
    ''' </summary>
    Public Sub gFrmプリント範囲_ShownGo()

        With gFrmプリント範囲

            'txt年月が空白の場合システム日付を設定
            If .rbn3_1.Checked = True Then
                .txt年月From.Text = Format(Now(), "yyyy/MM")
                Call sub開始日付_Set(1)
            End If
            'txt日付をロック
            .txt日付From.ReadOnly = True
            'txt日付のカレンダマスターを表示しない
            .cbo日付From.Visible = False
            'txt店舗にフォーカス設定
            .txt店舗From.Focus()

        End With  'gFrmプリント
    End Sub
    Public Sub gFrmプリント範囲_Disp_New_Go()

        With gFrmプリント範囲


        End With  'gFrmプリント

    End Sub
    Public Sub gFrmプリント範囲_TxtChg(e As Integer)

        With gFrmプリント範囲

        End With  'gFrmプリント


    End Sub
    ''' <summary>
    ''' Called when an item loses focus; it returns at once when the range form is Nothing. With
    ''' mblnChk_Cancel set, the checks are skipped; otherwise leaving the date item (C_日付)
    ''' recomputes the start date from the month using the selected month-range option. The flag is
    ''' cleared either way, so a cancel suppresses only one lost-focus pass.
    ''' </summary>
    Public Sub gFrmプリント範囲_Lost(e As Integer)


        If gFrmプリント範囲 Is Nothing Then
            Exit Sub
        End If

        With gFrmプリント範囲

            If .mblnChk_Cancel Then
            Else
                Select Case e
                    Case C_日付
                        If .rbn3_1.Checked = True Then
                            Call sub開始日付_Set(1)
                        ElseIf .rbn3_2.Checked = True Then
                            Call sub開始日付_Set(2)
                        End If
                End Select

            End If
            .mblnChk_Cancel = False

        End With  'gFrmプリント

    End Sub

#End Region

#Region "チェックボックス変更処理"
    ''' <summary>
    ''' Target switch for group 1. Option 1 (department range) shows the department To controls and
    ''' hides product and maker. Option 2 (product) hides the department To side, shows the product
    ''' field and enables F11 product search. Option 3 (maker) shows both the department range and
    ''' the maker field. subFkey_Function then applies the F11 state.
    ''' </summary>
    Public Sub gFrmプリント範囲_Rbn1Chg(e As Integer)

        'パラメータで受け取ったインデックスが、
        'プラリントデータのチェックボックスのインデックスと一致している場合のみ表示処理を実行
        With gFrmプリント範囲


            Select Case e


                Case C_ラジオ1
                    .lbl部門から.Visible = True
                    .txt部門To.Visible = True
                    .lbl部門NmTo.Visible = True
                    .cbo部門To.Visible = True
                    .lbl商品.Visible = False
                    .txt商品From.Visible = False
                    .lbl商品NmFrom.Visible = False
                    .Cbo商品From.Visible = False
                    .lblメーカー.Visible = False
                    .txtメーカーFrom.Visible = False
                    .lblメーカーNmFrom.Visible = False
                    .cboメーカーFrom.Visible = False
                    .Fkey(C_F検索) = False
                Case C_ラジオ2
                    .lbl部門から.Visible = False
                    .txt部門To.Visible = False
                    .lbl部門NmTo.Visible = False
                    .cbo部門To.Visible = False
                    .lbl商品.Visible = True
                    .txt商品From.Visible = True
                    .lbl商品NmFrom.Visible = True
                    .Cbo商品From.Visible = True
                    .lblメーカー.Visible = False
                    .txtメーカーFrom.Visible = False
                    .lblメーカーNmFrom.Visible = False
                    .cboメーカーFrom.Visible = False
                    .Fkey(C_F検索) = True
                Case C_ラジオ3
                    .lbl部門から.Visible = True
                    .txt部門To.Visible = True
                    .lbl部門NmTo.Visible = True
                    .cbo部門To.Visible = True
                    .lblメーカー.Visible = True
                    .txtメーカーFrom.Visible = True
                    .lblメーカーNmFrom.Visible = True
                    .cboメーカーFrom.Visible = True
                    .lbl商品.Visible = False
                    .txt商品From.Visible = False
                    .lbl商品NmFrom.Visible = False
                    .Cbo商品From.Visible = False
                    .Fkey(C_F検索) = False
                Case 4
                Case 5
            End Select

            'ファンクションキー入力待ち。
            .subFkey_Function()

        End With  'gFrmプリント

    End Sub

    Public Sub gFrmプリント範囲_Rbn2Chg(e As Integer)


        Select Case e

            Case C_ラジオ1

            Case C_ラジオ2

            Case C_ラジオ3

            Case 4

            Case 5

        End Select

    End Sub

    ''' <summary>
    ''' Month-range switch; each case acts only when its own button is checked at that moment. The
    ''' calendar option uses the title row's Memo1 and a first-of-month start, and the closing-day
    ''' option uses Memo2 and a start derived from the closing day.
    ''' </summary>
    Public Sub gFrmプリント範囲_Rbn3Chg(e As Integer)

        With gFrmプリント範囲

            Select Case e

                Case C_ラジオ1
                    If .rbn3_1.Checked Then
                        'ヘッダーのタイトル
                        gHeaderTitle = Trim(gudt項目Data(0).mstrMemo1)
                        .CntHP.mcntHP_NAME(0) = gHeaderTitle
                        .CntHP.mcntHP_Disp()
                        'txt年月のシステム日付設定
                        Call sub開始日付_Set(1)

                    End If
                Case C_ラジオ2
                    If .rbn3_2.Checked Then
                        'ヘッダーのタイトル
                        gHeaderTitle = Trim(gudt項目Data(0).mstrMemo2)
                        .CntHP.mcntHP_NAME(0) = gHeaderTitle
                        .CntHP.mcntHP_Disp()
                        'txt日付のシステム日付設定
                        Call sub開始日付_Set(2)

                    End If
                Case C_ラジオ3
                Case 4
                Case 5
            End Select

        End With  'gFrmプリント

    End Sub

    ''' <summary>
    ''' The checkbox change events are subscribed in Shown, but no index triggers any action in
    ''' these three handlers.
    ''' </summary>
    Public Sub gFrmプリント範囲_Chk1Chg(e As Integer)


        Select Case e

            Case C_チェック1

            Case C_チェック2

            Case 3

            Case 4

            Case 5

        End Select

    End Sub

    Public Sub gFrmプリント範囲_Chk2Chg(e As Integer)


        Select Case e

            Case C_チェック1

            Case C_チェック2

            Case 3

            Case 4

            Case 5

        End Select

    End Sub

    Public Sub gFrmプリント範囲_Chk3Chg(e As Integer)


        Select Case e

            Case C_チェック1

            Case C_チェック2

            Case 3

            Case 4

            Case 5

        End Select
    End Sub

    ''' <summary>
    ''' 項目クリック時処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub gFrmプリント範囲_Got(e As Integer)

    End Sub

#End Region
    ''' <summary>
    ''' txt日付をセット
    ''' </summary>
    ''' <param name="intType">1.起動時 2.ラジオ2選択時</param>
    ''' <remarks></remarks>
    Private Sub sub開始日付_Set(ByVal intType As Integer)

        ' Sets the period start date, then the comparison start one year earlier. Type 1 builds
        ' the first day of the calendar month; type 2 asks the date manager for the start of the
        ' closing-day month. Any other type keeps the current start date and recomputes only the
        ' comparison date. CInt throws when the month text is not numeric once the slash is
        ' removed.
        Dim objDate As cls共通.mCls日付管理

        With gFrmプリント範囲

            Select Case intType

                '起動時
                Case 1
                    ' Worked value: "2023/07" loses its slash, becomes 202307, times 100 plus 1
                    ' gives 20230701, and the 0000/00/00 format yields "2023/07/01".
                    .txt日付From.Text = Format(CInt(Replace(.txt年月From.Text, "/", "")) * 100 + 1, "0000/00/00")

                'ラジオ2選択時
                Case 2
                    ' objDate is the shared gobj日付管理. With start and end set to the same month,
                    ' Fnc年月範囲取得 returns one month's range under the fiscal start month and the
                    ' system closing day, and only its start date is used. Setting objDate to
                    ' Nothing afterwards drops only the local reference.
                    objDate = gobj日付管理
                    '期首月
                    objDate.mint期首 = gint期首
                    '締日
                    objDate.mint締日 = gobjSystm.mudtSYSTM(0).mintSIME
                    '開始年月度
                    objDate.mintStart年月度 = CInt((Replace(gFrmプリント範囲.txt年月From.Text, "/", "")))
                    '終了年月度
                    objDate.mintEnd年月度 = CInt((Replace(gFrmプリント範囲.txt年月From.Text, "/", "")))
                    '当月の日付範囲取得
                    objDate.Fnc年月範囲取得()
                    '開始月日付
                    gFrmプリント範囲.txt日付From.Text = Format(objDate.mintStart月日付, "0000/00/00")
                    objDate = Nothing

            End Select
            ' AddYears(-1) keeps the month and day, except that a 29 February start becomes 28
            ' February. The result is day 0 of the previous-year series that
            ' subMain_Table_Date_set builds.
            .txt年月日From.Text = Format(CDate(Format(CInt(Replace(.txt日付From.Text, "/", "")), "0000/00/00")).AddYears(-1), "yyyy/MM/dd")
            .Refresh()
        End With  'gFrmプリント

    End Sub

    ''' <summary>
    ''' Defines gdtbMain once at load: one row per day of the period, keyed by DATE (yyyyMMdd) for
    ''' Rows.Find, with customers, quantity, sales and SORI for the current day, and the same four
    ''' measures with the suffix _Z for the matching previous-year day in DATE_Z. Every measure
    ''' defaults to 0, so the update methods can add into a new row at once.
    ''' </summary>
    Private Sub subMainDataTable_Set()

        Dim array_Key(0) As DataColumn

        gdtbMain.Clear()
        array_Key(0) = gdtbMain.Columns.Add("DATE", GetType(Integer))
        gdtbMain.Columns("DATE").DefaultValue = 0
        gdtbMain.PrimaryKey = array_Key

        gdtbMain.Columns.Add("KYAKU", GetType(Decimal))
        gdtbMain.Columns("KYAKU").DefaultValue = 0
        gdtbMain.Columns.Add("KOSU", GetType(Decimal))
        gdtbMain.Columns("KOSU").DefaultValue = 0
        gdtbMain.Columns.Add("URKEI", GetType(Decimal))
        gdtbMain.Columns("URKEI").DefaultValue = 0
        gdtbMain.Columns.Add("SORI", GetType(Decimal))
        gdtbMain.Columns("SORI").DefaultValue = 0

        array_Key(0) = gdtbMain.Columns.Add("DATE_Z", GetType(Integer))
        gdtbMain.Columns("DATE_Z").DefaultValue = 0

        gdtbMain.Columns.Add("KYAKU_Z", GetType(Decimal))
        gdtbMain.Columns("KYAKU_Z").DefaultValue = 0
        gdtbMain.Columns.Add("KOSU_Z", GetType(Decimal))
        gdtbMain.Columns("KOSU_Z").DefaultValue = 0
        gdtbMain.Columns.Add("URKEI_Z", GetType(Decimal))
        gdtbMain.Columns("URKEI_Z").DefaultValue = 0
        gdtbMain.Columns.Add("SORI_Z", GetType(Decimal))
        gdtbMain.Columns("SORI_Z").DefaultValue = 0

    End Sub

    ''' <summary>
    ''' Passes each row of the current-period sales result to subRowData_Syori_1; rows whose date
    ''' falls outside the period are dropped there.
    ''' </summary>
    Private Sub subdtbData_To_dtbMain_Syori_1()

        Dim dROW As DataRow
        Dim intI As Integer
        Dim intNmax As Integer

        With gFrm集計明細

            '台帳件数設定
            intNmax = .gudtOutTable_1.Rows.Count()
            For intI = 0 To intNmax - 1
                '空白行
                If .gudtOutTable_1.Rows.Count() > 0 Then
                    '読込Tableの値取得
                    dROW = .gudtOutTable_1.Rows(intI)
                    Call subRowData_Syori_1(dROW)

                End If
            Next
        End With  '.gFrm集計明細

    End Sub

    ''' <summary>
    ''' Same walk for the current-period customer query, adding KYAKU_KSUU through
    ''' subRowData_Syori_2.
    ''' </summary>
    Private Sub subdtbData_To_dtbMain_Syori_2()

        Dim dROW As DataRow
        Dim intI As Integer
        Dim intNmax As Integer

        With gFrm集計明細

            '台帳件数設定
            intNmax = .gudtOutTable_1.Rows.Count()
            For intI = 0 To intNmax - 1
                '空白行
                If .gudtOutTable_1.Rows.Count() > 0 Then
                    '読込Tableの値取得
                    dROW = .gudtOutTable_1.Rows(intI)
                    Call subRowData_Syori_2(dROW)

                End If
            Next
        End With  '.gFrm集計明細

    End Sub

    ''' <summary>
    ''' Stages the row's date and its three measures in gItemData, then finds the day with Rows.Find
    ''' on the DATE key; a found row is added to and a missing one is ignored. Several result rows
    ''' with the same GDATE accumulate, so quantities of 5 and 3 leave KOSU at 8.
    ''' </summary>
    Private Sub subRowData_Syori_1(ByVal dROW As DataRow)

        Dim objKey(0) As Object
        Dim dr As DataRow

        '別クラスのメンバーを使用
        With gItemData
            .intDate = dROW.Item("GDATE")
            .decKosu = CDec(dROW.Item("URIALL_KOSU"))
            .decUrkei = CDec(dROW.Item("URIALL_URKEI"))
            .decSori = CDec(dROW.Item("URIALL_SORI"))

        End With  '.gudtCls

        '主キーを設定 
        objKey(0) = gItemData.intDate
        '既存データなし場合 
        dr = gdtbMain.Rows.Find(objKey)
        If dr Is Nothing Then
        Else
            subMain_Update_1(dr)
        End If


    End Sub

    ''' <summary>
    ''' Same lookup as subRowData_Syori_1, but only the customer count is staged and added.
    ''' </summary>
    Private Sub subRowData_Syori_2(ByVal dROW As DataRow)

        Dim objKey(0) As Object
        Dim dr As DataRow

        '別クラスのメンバーを使用
        With gItemData
            .intDate = dROW.Item("GDATE")
            .decKyaku = CDec(dROW.Item("KYAKU_KSUU"))

        End With  '.gudtCls

        '主キーを設定 
        objKey(0) = gItemData.intDate
        '既存データなし場合 
        dr = gdtbMain.Rows.Find(objKey)
        If dr Is Nothing Then
        Else
            subMain_Update_2(dr)
        End If


    End Sub

    Private Sub subMain_Update_1(ByVal rowFind As System.Data.DataRow)

        rowFind("KOSU") = (CDec(rowFind("KOSU")) + gItemData.decKosu)
        rowFind("URKEI") = (CDec(rowFind("URKEI")) + gItemData.decUrkei)
        rowFind("SORI") = (CDec(rowFind("SORI")) + gItemData.decSori)

    End Sub

    Private Sub subMain_Update_2(ByVal rowFind As System.Data.DataRow)

        rowFind("KYAKU") = (CDec(rowFind("KYAKU")) + gItemData.decKyaku)

    End Sub

    ''' <summary>
    ''' Walks the previous-year result. intType 1 adds the sales measures and 2 the customer count
    ''' into the _Z columns.
    ''' </summary>
    Private Sub subdtbData_To_dtbMain_Syori_Z(ByVal intType As Integer)

        Dim dROW As DataRow
        Dim intI As Integer
        Dim intNmax As Integer


        With gFrm集計明細

            '台帳件数設定
            intNmax = .gudtOutTable_1.Rows.Count()
            For intI = 0 To intNmax - 1
                '空白行
                If .gudtOutTable_1.Rows.Count() > 0 Then
                    '読込Tableの値取得
                    dROW = .gudtOutTable_1.Rows(intI)

                    Call subRowData_Syori_Z(intType, dROW)

                End If
            Next
        End With  '.gFrm集計明細

    End Sub

    ''' <summary>
    ''' Previous-year rows carry last year's GDATE, so the date is first translated to this period's
    ''' DATE through DATE_Z before Rows.Find. A GDATE with no DATE_Z match yields 0, and Find(0)
    ''' finds no row because every DATE is a yyyyMMdd value, so such rows are skipped.
    ''' </summary>
    Private Sub subRowData_Syori_Z(ByVal intType As Integer, ByVal dRow As DataRow)

        Dim objKey(0) As Object
        Dim dr As DataRow
        Dim intDate As Integer
        Dim intZDate As Integer

        intZDate = dRow.Item("GDATE")

        intDate = FncgdtbMain_Get(intZDate)

        '主キーを設定 
        objKey(0) = intDate
        '既存データなし場合 
        dr = gdtbMain.Rows.Find(objKey)
        If dr Is Nothing Then
        Else
            subMain_Update_Z(intType, dr, dRow)

        End If

    End Sub

    ''' <summary>
    ''' Linear search of gdtbMain for the row whose DATE_Z equals intZDate, returning its DATE, or 0
    ''' when there is none; each lookup scans up to one row per day of the period.
    ''' </summary>
    Private Function FncgdtbMain_Get(ByVal intZDate As Integer) As Integer


        Dim intI As Integer = 0
        Dim drWork As DataRow

        FncgdtbMain_Get = 0
        For intI = 0 To gdtbMain.Rows.Count() - 1
            drWork = gdtbMain.Rows(intI)
            If intZDate = CInt(drWork.Item("DATE_Z")) Then
                FncgdtbMain_Get = CInt(drWork.Item("DATE"))
                Exit For
            End If
        Next

    End Function

    Private Sub subMain_Update_Z(ByVal intType As Integer, ByRef rowFind As System.Data.DataRow, ByVal dRow As DataRow)

        Select Case intType
            Case 1
                rowFind("KOSU_Z") = (CDec(rowFind("KOSU_Z")) + CDec(dRow.Item("URIALL_KOSU")))
                rowFind("URKEI_Z") = (CDec(rowFind("URKEI_Z")) + CDec(dRow.Item("URIALL_URKEI")))
                rowFind("SORI_Z") = (CDec(rowFind("SORI_Z")) + CDec(dRow.Item("URIALL_SORI")))
            Case 2
                rowFind("KYAKU_Z") = (CDec(rowFind("KYAKU_Z")) + CDec(dRow.Item("KYAKU_KSUU")))
        End Select

    End Sub


    ''' <summary>
    ''' Builds one calendar. It sets the period from the entered month, creates one gdtbMain row per
    ''' day, and runs four gFrm集計明細 queries: current sales, previous-year sales, current customers
    ''' and previous-year customers. Each result is folded into gdtbMain, which is copied to
    ''' Frmカレンダー's day slots, and then twelve monthly queries fill its month slots. Every query runs
    ''' by showing gFrm集計明細 as a dialog and reading gudtOutTable_1; a cancelled query calls
    ''' subErr_Syori and leaves, so no calendar is shown.
    ''' </summary>
    Private Sub subプリント実行処理()

        Dim dtmDate As DateTime
        Dim dtmEndDate As DateTime
        Dim strSortField As String = "DATE"
        Dim intI As Integer
        Dim dtvSort As DataView

        mintStepCo = 1
        With gFrmプリント範囲

            ' mintStepCo ends at 17: it starts at 1, is raised four times around the daily queries
            ' and twelve times in the month loop, and 1 + 4 + 12 = 17.
            .CntFP.mcntFPintPbar(0) = 17
            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            With gobjCommDB
                If .FncGET_MSG(37, 37) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
            End With  'gobjCommDB

            ' The store checkbox states are copied into globals here; this method does not read
            ' them again.
            gblnItemTenpo = gFrmプリント範囲.chk1_1.Checked
            gblnAllTenpo = gFrmプリント範囲.chk1_2.Checked


            'clear
            gdtbMain.Clear()
            gdtbKyaku.Clear()
            'デフォルト設定
            mdecRec_Cnt = 0
            ' subDate_get sets gdtmS_Date and gdtmE_Date for the entered month under the closing
            ' day fnc実行条件チェック chose; subMain_Table_Date_set needs both first.
            subDate_get(CInt((Replace(gFrmプリント範囲.txt年月From.Text, "/", ""))))
            'テーブルの初期設定
            Call subMain_Table_Date_set()

            mintStepCo += 1

            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            With gFrm集計明細

                'パラメータ初期化
                .subPara_new()
                'レコード取得元に対する切替処理
                Call sub集計明細_共通項目作成()

                'hint
                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "

                ' The first query uses the current-period date range that sub集計明細_共通項目作成 copied
                ' from gdtmS_Date and gdtmE_Date, plus the store, department, product or maker
                ' filters it set; the flags request customers, quantity and sales.
                .gPara基本(1).intGroup = C_基本

                '表示タイプにより必要な項目のみgetする
                '4.履歴データ：存在
                .gPara取得(51).blnGetFlag = True                    'TOTAL

                '履歴データGetflag on
                .gPara明細(1).blnGetFlag = True                    '客数
                .gPara明細(4).blnGetFlag = True                    '売上数量
                .gPara明細(7).blnGetFlag = True                    '売上金額

                .ShowDialog()

                If .gblnCancel = False Then
                    '取得データをレコード件数に加算
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                    'データテーブルの作成
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If

                '終了は明示的にクローズ
            End With  '.gFrm集計明細
            Call subdtbData_To_dtbMain_Syori_1()

            mintStepCo += 1

            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            With gFrm集計明細


                '4.履歴データ：存在
                .gPara基本(1).blnWhereFlag = True                    '日付入力範囲チェック
                ' No subPara_new precedes this query, so the parameters set for the first query
                ' are not re-initialised; the date condition is replaced by the previous-year
                ' range gdtmS_DateZ to gdtmE_DateZ that subMain_Table_Date_set recorded.
                .gPara基本(1).lngFrom = Format(gdtmS_DateZ, "yyyyMMdd")
                .gPara基本(1).lngTo = Format(gdtmE_DateZ, "yyyyMMdd")

                'hint
                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "

                .gPara基本(1).intGroup = C_基本
                '4.履歴データ：存在

                .gPara取得(51).blnGetFlag = True                    'TOTAL

                '履歴データGetflag on
                .gPara明細(1).blnGetFlag = True                    '客数
                .gPara明細(4).blnGetFlag = True                    '売上数量
                .gPara明細(7).blnGetFlag = True                    '売上金額

                .ShowDialog()

                If .gblnCancel = False Then
                    '取得データをレコード件数に加算
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                    'データテーブルの作成
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If

                '終了は明示的にクローズ
            End With  '.gFrm集計明細

            ' Type 1 adds each previous-year day's quantity, sales and SORI into the _Z columns of
            ' the current day it maps to.
            Call subdtbData_To_dtbMain_Syori_Z(1)

            mintStepCo += 1

            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            With gFrm集計明細

                'パラメータ初期化
                .subPara_new()
                'レコード取得元に対する切替処理
                Call sub集計明細_共通項目作成()

                'hint
                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "

                ' The third query starts from fresh parameters again and requests only the
                ' customer count, through fetch 39 and detail 6.
                .gPara基本(1).intGroup = C_基本

                '表示タイプにより必要な項目のみgetする

                .gPara取得(39).blnGetFlag = True    '客数

                '履歴データGetflag on

                .gPara明細(6).blnGetFlag = True    '客数

                .ShowDialog()

                If .gblnCancel = False Then
                    '取得データをレコード件数に加算
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                    'データテーブルの作成
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If

                '終了は明示的にクローズ
            End With  '.gFrm集計明細
            Call subdtbData_To_dtbMain_Syori_2()

            mintStepCo += 1

            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            With gFrm集計明細

                '4.履歴データ：存在
                .gPara基本(1).blnWhereFlag = True                    '日付入力範囲チェック
                ' Same previous-year date swap as in the second query, here for the customer
                ' counts.
                .gPara基本(1).lngFrom = Format(gdtmS_DateZ, "yyyyMMdd")
                .gPara基本(1).lngTo = Format(gdtmE_DateZ, "yyyyMMdd")

                'hint
                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "

                .gPara基本(1).intGroup = C_基本
                '4.履歴データ：存在

                .gPara取得(39).blnGetFlag = True

                '履歴データGetflag on
                .gPara明細(6).blnGetFlag = True


                .ShowDialog()

                If .gblnCancel = False Then
                    '取得データをレコード件数に加算
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                    'データテーブルの作成
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If

                '終了は明示的にクローズ
            End With  '.gFrm集計明細

            Call subdtbData_To_dtbMain_Syori_Z(2)

            dtvSort = gdtbMain.DefaultView
            dtvSort.Sort = strSortField
            ' subDatatable_To_配列 indexes gdtbMain.Rows, which subMain_Table_Date_set added in
            ' ascending date order, so row n holds day n+1 of the period.
            Call subDatatable_To_配列()

            subDate_get(CInt((Replace(gFrmプリント範囲.txt年月From.Text, "/", ""))))
            ' dtmDate keeps the period start before the loop, which overwrites gdtmS_Date on every
            ' pass through subDate_get.
            dtmDate = gdtmS_Date
            intI = 1
            ' Month loop for intI 1 to 12. The date intI months before the start is mapped to its
            ' period month by Fnc日付範囲取得, then to a date range by subDate_get, which sub集計明細_共通項目作成
            ' picks up. Results go to udtMonth_Data(intI), so slot 1 holds the month before the
            ' period and slot 12 the month twelve months back.
            Do
                mintStepCo += 1

                .CntFP.mcntFPintPbar(1) = mintStepCo
                .CntFP.cntsubFP_Disp(6)
                '月度をまたがる場合の事を考慮
                dtmEndDate = dtmDate.AddMonths(-intI)

                With gobj日付管理
                    .mintStartDate = CInt(Format(dtmEndDate, "yyyyMMdd"))
                    .mintEndDate = .mintStartDate
                    If .Fnc日付範囲取得() Then
                    End If
                    subDate_get(.mintStart年月度)
                End With
                'パラメータ初期化
                gFrm集計明細.subPara_new()
                'レコード取得元に対する切替処理
                Call sub集計明細_共通項目作成()

                With gFrm集計明細

                    '取消伝票は除外する
                    '履歴TABLE を検索する

                    'hint
                    .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "

                    ' The monthly queries set intGroup on gPara基本(3), the store entry, whereas the
                    ' daily queries set it on gPara基本(1).
                    .gPara基本(3).intGroup = C_基本
                    '4.履歴データ：存在
                    .gPara取得(51).blnGetFlag = True                    'TOTAL

                    '履歴データGetflag on
                    .gPara明細(1).blnGetFlag = True                    '客数
                    .gPara明細(4).blnGetFlag = True                    '売上数量
                    .gPara明細(7).blnGetFlag = True                    '売上金額

                    .ShowDialog()
                    'データテーブルの作成
                    If .gblnCancel = False Then
                        '取得データをレコード件数に加算
                        mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                    Else
                        Call subErr_Syori()
                        Exit Sub
                    End If
                    '終了は明示的にクローズ
                End With  '.gFrm集計明細

                ' intYyyyMm is the period month the date manager returned for this pass, and it is
                ' stored with the month's totals.
                Call subDatatable_To_配列_月毎(gobj日付管理.mintStart年月度, intI)

                intI += 1
            Loop While intI <= 12

            .CntFP.mcntFPintPbar(1) = 0
            .CntFP.cntsubFP_Disp(6)
            .CntFP.mcntFPstrMsg = ""
            .CntFP.cntsubFP_Disp(5)

            ' When none of the 16 queries returned a row, message 15 is shown and focus returns to
            ' the store field, or to the date field when the store field is disabled; the caller
            ' then skips the calendar.
            If mdecRec_Cnt = 0 Then
                'レコード取得失敗メッセージ表示
                With gobjCommDB
                    If .FncGET_MSG(15, 15) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With  'gobjCommDB
                'フォーカス設定
                If .txt店舗From.Enabled = True Then
                    .txt店舗From.Focus()
                Else
                    .txt日付From.Focus()
                End If

                .CntFP.mcntFPintPbar(1) = 0
                .CntFP.cntsubFP_Disp(6)
            End If


        End With  'gFrmプリント


    End Sub

    ''' <summary>
    ''' Takes a yyyyMM period month and asks the shared date manager for its first and last day
    ''' under gint期首 and gint締日. It stores them as gdtmS_Date and gdtmE_Date, which sub集計明細_共通項目作成
    ''' and subMain_Table_Date_set read. Formatting 20230701 with 0000/00/00 gives "2023/07/01",
    ''' which converts implicitly to a DateTime.
    ''' </summary>
    Private Sub subDate_get(ByVal intSouYyyyMm As Integer)

        Dim objDateKanri As cls共通.mCls日付管理

        objDateKanri = gobj日付管理
        With objDateKanri
            '期首月
            .mint期首 = gint期首
            '締日
            .mint締日 = gint締日
            '開始年月度
            .mintStart年月度 = intSouYyyyMm


            '終了年月度
            .mintEnd年月度 = intSouYyyyMm
            '当月の日付範囲取得
            .Fnc年月範囲取得()

            'テンポラリ設定(日付出力用)
            gdtmS_Date = Format(.mintStart月日付, "0000/00/00")
            gdtmE_Date = Format(.mintEnd月日付, "0000/00/00")

        End With
    End Sub

    ''' <summary>
    ''' Creates one row per day from gdtmS_Date to gdtmE_Date inclusive, pairing each with the day
    ''' at the same offset from the comparison start. For a 30-day month intTo is 29, so 30 rows are
    ''' made. Row 0 sets gdtmS_DateZ and the last row sets gdtmE_DateZ, which become the range of
    ''' the previous-year queries.
    ''' </summary>
    Private Sub subMain_Table_Date_set()

        Dim drNew As DataRow
        Dim intI As Integer
        Dim intFrom As Integer
        Dim intTo As Integer
        Dim dtmZDate As DateTime

        intFrom = 0
        intTo = gdtmE_Date.Subtract(gdtmS_Date).Days
        ' CDate needs txt年月日From to hold a valid date, which sub開始日付_Set writes in yyyy/MM/dd
        ' form.
        dtmZDate = CDate(gFrmプリント範囲.txt年月日From.Text)

        For intI = intFrom To intTo

            drNew = gdtbMain.NewRow()
            drNew("DATE") = CInt(Format(gdtmS_Date.AddDays(intI), "yyyyMMdd"))
            drNew("DATE_Z") = CInt(Format(dtmZDate.AddDays(intI), "yyyyMMdd"))
            If intI = 0 Then
                gdtmS_DateZ = dtmZDate
            End If
            If intI = intTo Then
                gdtmE_DateZ = dtmZDate.AddDays(intI)
            End If
            gdtbMain.Rows.Add(drNew)

        Next

    End Sub

    Private Sub subDatatable_To_配列()

        Dim drRead As DataRow
        Dim intI As Integer = 0

        With Frmカレンダー

            ' Day n of the period goes to slot n (1 to 31), and slot 32 collects the
            ' totals over all days. A period must therefore stay within 31 days, or its 32nd day
            ' would land on the totals slot.
            For intI = 0 To gdtbMain.Rows.Count - 1

                drRead = gdtbMain.Rows(intI)
                ' Each Decimal measure passes through CInt, which rounds half to even (2.5 gives
                ' 2) and throws OverflowException outside the Integer range.
                .udtDay_Data(intI + 1).intKyaku = CInt(drRead.Item("KYAKU"))
                .udtDay_Data(intI + 1).intKosu = CInt(drRead.Item("KOSU"))
                .udtDay_Data(intI + 1).lngUrkei = CInt(drRead.Item("URKEI"))
                .udtDay_Data(intI + 1).intSori = CInt(drRead.Item("SORI"))

                .udtDay_Data(32).intKyaku = .udtDay_Data(32).intKyaku + CInt(drRead.Item("KYAKU"))
                .udtDay_Data(32).intKosu = .udtDay_Data(32).intKosu + CInt(drRead.Item("KOSU"))
                .udtDay_Data(32).lngUrkei = .udtDay_Data(32).lngUrkei + CInt(drRead.Item("URKEI"))
                .udtDay_Data(32).intSori = .udtDay_Data(32).intSori + CInt(drRead.Item("SORI"))

                .udtDay_Data(intI + 1).intKyakuZ = CInt(drRead.Item("KYAKU_Z"))
                .udtDay_Data(intI + 1).intKosuZ = CInt(drRead.Item("KOSU_Z"))
                .udtDay_Data(intI + 1).lngUrkeiZ = CInt(drRead.Item("URKEI_Z"))
                .udtDay_Data(intI + 1).intSoriZ = CInt(drRead.Item("SORI_Z"))

                .udtDay_Data(32).intKyakuZ = .udtDay_Data(32).intKyakuZ + CInt(drRead.Item("KYAKU_Z"))
                .udtDay_Data(32).intKosuZ = .udtDay_Data(32).intKosuZ + CInt(drRead.Item("KOSU_Z"))
                .udtDay_Data(32).lngUrkeiZ = .udtDay_Data(32).lngUrkeiZ + CInt(drRead.Item("URKEI_Z"))
                .udtDay_Data(32).intSoriZ = .udtDay_Data(32).intSoriZ + CInt(drRead.Item("SORI_Z"))
            Next
        End With
    End Sub

    ''' <summary>
    ''' Adds every row of the latest monthly query into udtMonth_Data(intI), summing quantity and
    ''' sales over all rows and recording the period month. The slot has to start at zero, which
    ''' sub配列の初期化 provides before each run.
    ''' </summary>
    Private Sub subDatatable_To_配列_月毎(ByVal intYyyyMm As Integer, ByVal intI As Integer)

        Dim drRead As DataRow

        With Frmカレンダー
            .udtMonth_Data(intI).intYyyymm = intYyyyMm
            For Each drRead In gFrm集計明細.gudtOutTable_1.Rows
                .udtMonth_Data(intI).intKosu = .udtMonth_Data(intI).intKosu + CInt(drRead("URIALL_KOSU").ToString)
                .udtMonth_Data(intI).lngUrkei = .udtMonth_Data(intI).lngUrkei + CInt(drRead("URIALL_URKEI").ToString)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Reports a failed or cancelled query, zeroes mdecRec_Cnt so that gFrmプリント範囲_Out does not open
    ''' the calendar, and clears the progress bar and message.
    ''' </summary>
    Private Sub subErr_Syori()

        MsgBox("エラーが発生しましたので、処理を中止してください。")
        'レコード件数クリア
        mdecRec_Cnt = 0
        With gFrmプリント範囲
            .CntFP.mcntFPintPbar(1) = 0
            .CntFP.cntsubFP_Disp(6)
            .CntFP.mcntFPstrMsg = ""
            .CntFP.cntsubFP_Disp(5)
        End With

    End Sub

    ''' <summary>
    ''' 終了ファンクションの処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub gFrmプリント範囲_Out(e As Integer)


        ' Dispatches function keys from both the range form and the calendar form. F5 and F6
        ' capture the screen and open the print form with print type 1 or 2; F7 does so with type
        ' 3 only when the PDF save step returns status 0. F12 validates, clears the calendar
        ' arrays, runs the queries and shows the calendar only when rows came back. mblnChk_Cancel
        ' is cleared after every key.
        Dim intRc As Integer
        Dim FrmRptPrintH As mFrmRptPrint
        Dim FrmH2182MT_設定H As FrmH2182MT_設定

        'Class 生成
        FrmRptPrintH = New mFrmRptPrint

        With gFrmプリント範囲
            .CntFP.mcntFPintPbar(1) = 0
            .CntFP.cntsubFP_Disp(6)
            .CntFP.mcntFPstrMsg = ""
            .CntFP.cntsubFP_Disp(5)

            Select Case e
                Case C_F設定
                    ' F17, labelled F5 in the second key set, opens the settings dialog and
                    ' redraws the key bar once it closes.
                    FrmH2182MT_設定H = New FrmH2182MT_設定
                    FrmH2182MT_設定H.ShowDialog()
                    FrmH2182MT_設定H = Nothing
                    .CntFP.cntsubFP_Disp(1)
                Case C_F終了
                    ' The staff number is copied back before closing, so FormClosed writes the
                    ' current one. This form closes itself in Shown once the range form's dialog
                    ' has returned.
                    glngIni担当者 = .glngIni担当者
                    .Close()
                Case C_F印刷
                    Call subScreenImage_Get()
                    gintPrintType = 1
                    FrmRptPrintH.ShowDialog()
                    FrmRptPrintH = Nothing

                Case C_F即印刷
                    Call subScreenImage_Get()
                    gintPrintType = 2
                    FrmRptPrintH.ShowDialog()
                    FrmRptPrintH = Nothing

                Case C_FＰＤＦ
                    Call subScreenImage_Get()
                    intRc = fncPDFFile_Out()
                    If intRc = 0 Then
                        gintPrintType = 3
                        FrmRptPrintH.ShowDialog()
                        FrmRptPrintH = Nothing
                    End If

                Case C_FＣＳＶ

                Case C_F実行
                    '実行条件のチェック(個別項目チェック、関連チェック）
                    If fnc実行条件チェック() Then
                        '配列の初期化
                        Call sub配列の初期化()
                        '日別集計処理のためのプリント
                        subプリント実行処理()
                        If mdecRec_Cnt > 0 Then
                            'カレンダー表示
                            Call subカレンダー実行()

                            .CntFP.cntsubFP_Disp(1)

                        End If
                    End If
                ' F11 is enabled only while the product option is selected, as Rbn1Chg sets it.
                Case C_F検索
                    Call Sub商品検索()
            End Select

            '実行チェック用フラグ
            .mblnChk_Cancel = False

        End With  'gFrmプリント

    End Sub

    Private Sub subScreenImage_Get()

        Dim bmp As System.Drawing.Bitmap = Nothing
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' Mono has neither Alt+PrintScreen nor a bitmap on the clipboard: the active window's
            ' client area is copied from the screen. Without a window manager no form is active;
            ' then the last visible form is taken, which is the calendar when F5/F6/F7 act.
            Dim frm As Form = Form.ActiveForm
            If frm Is Nothing Then
                For Each f As Form In Application.OpenForms
                    If f.Visible Then frm = f
                Next
            End If
            Dim rect As Rectangle = frm.RectangleToScreen(frm.ClientRectangle)
            bmp = New Bitmap(rect.Width, rect.Height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.CopyFromScreen(rect.Location, Point.Empty, rect.Size)
            End Using
        Else
            ' Alt+PrintScreen copies the active window to the clipboard, and SendWait waits for
            ' the keys to be processed before the bitmap is read back. When the clipboard holds no
            ' bitmap, bmp stays Nothing and no file is written.
            SendKeys.SendWait("%{PRTSC}")

            Dim data As IDataObject = Clipboard.GetDataObject()
            If data IsNot Nothing AndAlso data.GetDataPresent(System.Windows.Forms.DataFormats.Bitmap) Then
                bmp = data.GetData(System.Windows.Forms.DataFormats.Bitmap)
            End If
        End If
        ' The file name is relative and resolves against the current directory: gintSYS_TYPE 0
        ' writes ScreenImage.bmp there directly, and any other value writes it under LOCALUSER\
        ' and the user id.
        If bmp IsNot Nothing Then
            'gintSYS_TYPE 1:ローカル 0:Studio Accessアップロード時と同じ
            If gobjCommDB.gintSYS_TYPE = 0 Then
                'ユーザー階層を外して保存する
                bmp.Save("ScreenImage.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            Else
                'ローカル用ユーザー階層を設定
                bmp.Save("LOCALUSER\" & gobjCommDB.gstrUSER_ID & "\ScreenImage.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            End If
            bmp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True unless the entry-error check below fails. The gint締日 assignment comes first, so
    ''' it holds even after a failed check; subDate_get passes it to the date manager, and
    ''' subカレンダー実行 hands it to the calendar.
    ''' </summary>
    Private Function fnc実行条件チェック() As Boolean
        fnc実行条件チェック = True
        With gFrmプリント範囲


            '       日付の妥当性チェック
            If .rbn3_1.Checked Then
                'txt年月の場合
                gint締日 = 99
            Else
                'txt日付の場合
                gint締日 = gobjSystm.mudtSYSTM(0).mintSIME
            End If

            ' mblnERR_On from the range form stops the run with message 17.
            If .mblnERR_On Then
                With gobjCommDB
                    If .FncGET_MSG(17, 17) = True Then
                        gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With  'gobjCommDB
                .CntFP.cntsubFP_Disp(5)
                fnc実行条件チェック = False
                Exit Function
            End If

        End With  'gFrmプリント

    End Function


    Private Sub sub配列の初期化()


        Dim intI As Integer

        With Frmカレンダー

            ' Slots 1 to 31 for days and slot 32 for totals are zeroed, which subDatatable_To_配列
            ' relies on because it adds into slot 32.
            For intI = 1 To 33

                .udtDay_Data(intI).intKyaku = 0
                .udtDay_Data(intI).intKosu = 0
                .udtDay_Data(intI).lngUrkei = 0
                .udtDay_Data(intI).intSori = 0
                .udtDay_Data(intI).intKyakuZ = 0
                .udtDay_Data(intI).intKosuZ = 0
                .udtDay_Data(intI).lngUrkeiZ = 0
                .udtDay_Data(intI).intSoriZ = 0

            Next

            ' The twelve month slots are cleared too, because subDatatable_To_配列_月毎 adds each
            ' query's rows onto its slot; without this, a second F12 would add onto the first
            ' run's monthly totals.
            For intI = 1 To 12

                .udtMonth_Data(intI).intYyyymm = 0
                .udtMonth_Data(intI).intKosu = 0
                .udtMonth_Data(intI).lngUrkei = 0

            Next

        End With

    End Sub

    ''' <summary>
    ''' Opens the product lookup with the range form's conditions. Search item 1 (store) takes the
    ''' entered store range when gintIni処理店舗 is 99999; otherwise it takes only the From store, and
    ''' the processing store is also passed. Item 2 (department) is added only for a nonzero From
    ''' department, as a single value. CInt needs numeric store and department text, and a chosen
    ''' product's JAN returns as a plain integer string.
    ''' </summary>
    Private Sub Sub商品検索()

        Dim FrmSYOHN_get As frmSYOHN_get.mFrmSYOHN_Get
        FrmSYOHN_get = New frmSYOHN_get.mFrmSYOHN_Get


        With FrmSYOHN_get
            .CommDB = gobjCommDB
            .intInkaisya = gintIni会社
            'データファイルセットする情報ヲセットする
            ReDim .In検索項目(20)
            .In検索項目(1).gintSet = 1

            If gintIni処理店舗 = 99999 Then
                '全店共通
                .In検索項目(1).mlngInitFrom = CInt(gFrmプリント範囲.txt店舗From.Text)
                .In検索項目(1).mlngInitTo = CInt(gFrmプリント範囲.txt店舗To.Text)
            Else
                .In検索項目(1).mlngInitFrom = CInt(gFrmプリント範囲.txt店舗From.Text)
                .In検索項目(1).mlngInitTo = CInt(gFrmプリント範囲.txt店舗From.Text)

                .intInTENPO = gintIni処理店舗
            End If

            If CInt(gFrmプリント範囲.txt部門From.Text) <> 0 Then
                .In検索項目(2).gintSet = 1
                .In検索項目(2).mlngInitFrom = CInt(gFrmプリント範囲.txt部門From.Text)
                .In検索項目(2).mlngInitTo = CInt(gFrmプリント範囲.txt部門From.Text)
            End If


            .ShowDialog()

            If .blnOutFLAG = True Then
                'TxtBoxにセット
                gFrmプリント範囲.txt商品From.Text = Format((.lngOutJAN), "#0")
            End If
        End With


    End Sub

    ''' <summary>
    ''' Copies the entered conditions to the calendar form and shows it. The store and department To
    ''' controls are made visible, then hidden again when the range form hid them; with a hidden
    ''' store To, the From store is repeated as To. Captions lose their "*" marker, and the title is
    ''' the selected target radio's caption followed by 売上カレンダー表. The condition row shows the
    ''' product or maker and is hidden for department.
    ''' </summary>
    Private Sub subカレンダー実行()

        Frmカレンダー.lbl店舗から.Visible = True
        Frmカレンダー.txt店舗To.Visible = True
        Frmカレンダー.lbl店舗NmTo.Visible = True

        Frmカレンダー.lbl部門から.Visible = True
        Frmカレンダー.txt部門To.Visible = True
        Frmカレンダー.lbl部門NmTo.Visible = True
        Frmカレンダー.lblCond.Visible = True
        Frmカレンダー.txtCond.Visible = True
        Frmカレンダー.lblCondNm.Visible = True

        With gFrmプリント範囲
            If .txt店舗To.Visible = False Then
                Frmカレンダー.lbl店舗から.Visible = False
                Frmカレンダー.txt店舗To.Visible = False
                Frmカレンダー.lbl店舗NmTo.Visible = False
            End If

            If .txt部門To.Visible = False Then
                Frmカレンダー.lbl部門から.Visible = False
                Frmカレンダー.txt部門To.Visible = False
                Frmカレンダー.lbl部門NmTo.Visible = False
            End If

            Frmカレンダー.lbl店舗.Text = Replace(.lbl店舗.Text, "*", " ")
            Frmカレンダー.txt店舗From.Text = .txt店舗From.Text
            Frmカレンダー.lbl店舗NmFrom.Text = .lbl店舗NmFrom.Text
            If .txt店舗To.Visible = False Then
                Frmカレンダー.txt店舗To.Text = .txt店舗From.Text
                Frmカレンダー.lbl店舗NmTo.Text = .lbl店舗NmFrom.Text
            Else
                Frmカレンダー.txt店舗To.Text = .txt店舗To.Text
                Frmカレンダー.lbl店舗NmTo.Text = .lbl店舗NmTo.Text
            End If
            Frmカレンダー.lbl年月.Text = Replace(.lbl年月.Text, "*", " ")
            Frmカレンダー.txt年月From.Text = .txt年月From.Text
            Frmカレンダー.lbl部門.Text = Replace(.lbl部門.Text, "*", " ")
            Frmカレンダー.txt部門From.Text = .txt部門From.Text
            Frmカレンダー.lbl部門NmFrom.Text = .lbl部門NmFrom.Text
            Frmカレンダー.txt部門To.Text = .txt部門To.Text
            Frmカレンダー.lbl部門NmTo.Text = .lbl部門NmTo.Text

            If .rbn1_1.Checked Then
                Frmカレンダー.gstrTitleName = Trim(gudtラジオボックス項目Data(1).mstrchkNm1) + "売上カレンダー表"
                Frmカレンダー.lblCond.Visible = False
                Frmカレンダー.txtCond.Visible = False
                Frmカレンダー.lblCondNm.Visible = False
                Frmカレンダー.mintPType = C_P部門売上
            End If

            If .rbn1_2.Checked Then
                Frmカレンダー.gstrTitleName = Trim(gudtラジオボックス項目Data(1).mstrchkNm2) + "売上カレンダー表"
                Frmカレンダー.lblCond.Text = Replace(.lbl商品.Text, "*", " ")
                Frmカレンダー.txtCond.Text = .txt商品From.Text
                Frmカレンダー.lblCondNm.Text = .lbl商品NmFrom.Text
                Frmカレンダー.mintPType = C_P商品売上
                '商品名がブランクの場合は商品マスターから名称を取得
                If Frmカレンダー.lblCondNm.Text = "" Then
                    gobjSyohn.mintKaisya = gintIni会社
                    gobjSyohn.mlngCd = CLng(Frmカレンダー.txtCond.Text)
                    gobjSyohn.mintTenpo_S = CInt(Frmカレンダー.txt店舗From.Text)
                    gobjSyohn.mintTenpo_E = CInt(Frmカレンダー.txt店舗To.Text)

                    gobjSyohn.FncSyohn_Check_Tenpo()
                    Frmカレンダー.lblCondNm.Text = gobjSyohn.mstrSyohn_Name
                End If
            End If

            If .rbn1_3.Checked Then
                Frmカレンダー.gstrTitleName = Trim(gudtラジオボックス項目Data(1).mstrchkNm3) + "売上カレンダー表"
                Frmカレンダー.lblCond.Text = Replace(.lblメーカー.Text, "*", " ")
                Frmカレンダー.txtCond.Text = .txtメーカーFrom.Text
                Frmカレンダー.lblCondNm.Text = .lblメーカーNmFrom.Text
                Frmカレンダー.mintPType = C_Pメーカー売上
            End If
        End With  'gFrmプリント

        '日商６　共通（ログ出力書き込み）
        gobjCommDB.psbログ出力(Frmカレンダー.gstrTitleName + "を表示しました。,担当者 : " + Format(gFrmプリント範囲.glngIni担当者, "#############0"))

        With Frmカレンダー
            ' The previous-year range computed during the run is shown, and mint締日 carries either
            ' 99 or the system closing day chosen by fnc実行条件チェック.
            .lbl年月FromZ.Text = Format(gdtmS_DateZ, "yyyy/MM/dd")
            .lbl年月ToZ.Text = Format(gdtmE_DateZ, "yyyy/MM/dd")
            .gintIni週開始曜日 = gintIni週開始曜日
            .mint期首 = gint期首
            .mint締日 = gint締日
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Sets parameters every query shares: result table 1, type 0, the query dialog minimised, a
    ''' default index hint that each caller then overwrites in slot 4, the store filter on
    ''' gPara基本(3), and the date range on gPara基本(1). When the store use flag is 1 and the
    ''' processing store is 99999, a range of 0 to 99999 or more means no store condition, and any
    ''' other range filters From to To. A fixed processing store filters to that store alone,
    ''' whatever was entered.
    ''' </summary>
    Private Sub sub集計明細_共通項目作成()

        Dim blnWhereFlag As Boolean                                         'Where:on/off

        With gFrm集計明細
            '基本項目の初期設定
            .gintDataTableNo = 1

            .gintBaraType = 0

            .gblnFrmDisp = True

            .gintTanaDate = 0

            .WindowState = FormWindowState.Minimized

            'hint
            .gParaヒント(4).strHinto = " /*+ INDEX(urtzm urtzm_idx_1) */ "

            '入力された項目のチェック

            '店舗入力チェック
            If gudt項目Data(C_店舗).mintFlag = 1 Then
                If gintIni処理店舗 = 99999 Then
                    If CLng(gFrmプリント範囲.txt店舗From.Text) = 0 And CLng(gFrmプリント範囲.txt店舗To.Text) >= 99999 Then
                        .gPara基本(3).blnWhereFlag = False
                    Else
                        '全店共通
                        .gPara基本(3).blnWhereFlag = True
                        .gPara基本(3).lngFrom = CLng(gFrmプリント範囲.txt店舗From.Text)
                        .gPara基本(3).lngTo = CLng(gFrmプリント範囲.txt店舗To.Text)
                    End If
                Else
                    .gPara基本(3).blnWhereFlag = True
                    .gPara基本(3).lngFrom = gintIni処理店舗
                    .gPara基本(3).lngTo = gintIni処理店舗
                End If

            End If

            '日付入力範囲チェック
            blnWhereFlag = True

            .gPara基本(1).blnWhereFlag = blnWhereFlag
            .gPara基本(1).lngFrom = Format(gdtmS_Date, "yyyyMMdd")
            .gPara基本(1).lngTo = Format(gdtmE_Date, "yyyyMMdd")

            ' Department: for options 1 and 3, the full range 0 to 9999 or more means no
            ' condition, and anything else filters From to To; for option 2, a nonzero From
            ' filters that single department. When their use flags are 1, the product (option 2)
            ' filters its From value on gPara基本(10), and the maker (option 3) its From value on
            ' gPara基本(C_メーカー).
            If gFrmプリント範囲.rbn1_1.Checked Then
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    '部門:どこか入力されている場合
                    If CLng(gFrmプリント範囲.txt部門From.Text) = 0 And CLng(gFrmプリント範囲.txt部門To.Text) >= 9999 Then
                    Else
                        .gPara基本(C_部門).blnWhereFlag = True
                        .gPara基本(C_部門).lngFrom = CLng(gFrmプリント範囲.txt部門From.Text)
                        .gPara基本(C_部門).lngTo = CLng(gFrmプリント範囲.txt部門To.Text)
                    End If
                End If  '部門
            End If

            If gFrmプリント範囲.rbn1_2.Checked Then
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    '部門:どこか入力されている場合
                    If CLng(gFrmプリント範囲.txt部門From.Text) = 0 Then
                    Else
                        .gPara基本(C_部門).blnWhereFlag = True
                        .gPara基本(C_部門).lngFrom = CLng(gFrmプリント範囲.txt部門From.Text)
                        .gPara基本(C_部門).lngTo = CLng(gFrmプリント範囲.txt部門From.Text)
                    End If
                End If
                If gudt項目Data(C_商品).mintFlag = 1 Then
                    '商品:どこか入力されている場合
                    .gPara基本(10).blnWhereFlag = True
                    .gPara基本(10).lngFrom = CLng(gFrmプリント範囲.txt商品From.Text)
                    .gPara基本(10).lngTo = CLng(gFrmプリント範囲.txt商品From.Text)
                End If
            End If

            If gFrmプリント範囲.rbn1_3.Checked Then
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    '部門:どこか入力されている場合
                    If CLng(gFrmプリント範囲.txt部門From.Text) = 0 And CLng(gFrmプリント範囲.txt部門To.Text) >= 9999 Then
                    Else
                        .gPara基本(C_部門).blnWhereFlag = True
                        .gPara基本(C_部門).lngFrom = CLng(gFrmプリント範囲.txt部門From.Text)
                        .gPara基本(C_部門).lngTo = CLng(gFrmプリント範囲.txt部門To.Text)
                    End If
                End If
                If gudt項目Data(C_メーカー).mintFlag = 1 Then
                    'メーカーどこか入力されている場合
                    .gPara基本(C_メーカー).blnWhereFlag = True
                    .gPara基本(C_メーカー).lngFrom = CLng(gFrmプリント範囲.txtメーカーFrom.Text)
                    .gPara基本(C_メーカー).lngTo = CLng(gFrmプリント範囲.txtメーカーFrom.Text)
                End If
            End If

        End With  'gFrm集計明細


    End Sub


    ''' <summary>
    ''' Opens gobjCommDB's save step for a PDF in the PDF folder from the settings. Its title and
    ''' default name come from the calendar header title with all full-width and half-width spaces
    ''' removed, and the name also takes the program id. The status is returned and shown as a
    ''' message: 0 gives message 29 and lets the caller print to PDF, while 1, 2 and any other value
    ''' give 21, 22 and 20, and nothing is printed.
    ''' </summary>
    Private Function fncPDFFile_Out() As Integer

        Dim strFileName As String

        '//出力タイトル、パスおよびファイル名設定後、CSV書込み関数実行
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(Frmカレンダー.CntHP.mcntHP_NAME(0), "　", ""), " ", "") + "ＰＤＦ書出し"

        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH

        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(Frmカレンダー.CntHP.mcntHP_NAME(0), "　", ""), " ", "") + "_" + gstrPGMID + ".PDF"

        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"

        gobjCommDB.pfcCSV_Write_Main()

        strFileName = gobjCommDB.mstrCSV_Write_File_Name

        With gobjCommDB
            fncPDFFile_Out = .mintCSV_Write_Status
            Select Case .mintCSV_Write_Status
                Case 0
                    If .FncGET_MSG(29, 29) = True Then
                        gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
                Case 1
                    If .FncGET_MSG(21, 21) = True Then
                        gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
                Case 2
                    If .FncGET_MSG(22, 22) = True Then
                        gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
                Case Else
                    If .FncGET_MSG(20, 20) = True Then
                        gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
            End Select
        End With

    End Function


    ''' <summary>
    ''' XmlSerializer writes one element per public field, and each holds a whole comma-separated
    ''' row, so the file stores strings rather than structured items. A new field needs a default
    ''' row in subXML_NoFile and a conversion in subXml_to_項目Data; an existing file without the new
    ''' element deserializes it as Nothing.
    ''' </summary>
    Public Structure XmlData
        Dim Xml名称 As String
        Dim Xmlタイトル As String
        Dim Xml店舗 As String
        Dim Xml年月 As String
        Dim Xml日付 As String
        Dim Xml大分類 As String
        Dim Xml分類 As String
        Dim Xml部門 As String
        Dim Xml仕入先 As String
        Dim Xmlメーカー As String
        Dim Xml商品 As String
        Dim Xml得意先 As String
        Dim Xml担当者 As String
        Dim Xmlクラス As String
        Dim Xml委託 As String
        Dim Xmlレポート As String
        Dim Xmlレジ As String
        Dim Xml年月日 As String
        Dim Xmlチェック1 As String
        Dim Xmlチェック2 As String
        Dim Xmlラジオ1 As String
        Dim Xmlラジオ2 As String
        Dim Xmlラジオ3 As String
        Dim Xml帳票ヘッダーA As String
        Dim Xml帳票ヘッダーB As String
        Dim Xml帳票ヘッダーC As String
        Dim Xml帳票ヘッダーD As String
        Dim Xmlプリンター As String

    End Structure

End Class
