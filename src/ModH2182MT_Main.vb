''' <summary>
''' The program's globals: settings read at start, the screen definitions, the work tables and
''' the shared objects and forms.
''' </summary>
Module ModH2182MT_Main

    ''' <summary>
    ''' Fixed program ID. The Ini settings below start at their type's default (0, False or Nothing)
    ''' until code assigns them.
    ''' </summary>
    Public gstrPGMID As String = "H2182MT"
    Public gstrVER As String
    Public gstrApl_PATH As String
    ''' <summary>Closed at start; Load opens it through gobjCommDB.</summary>
    Public mcnnMate As New NpgsqlConnection

    '初期設定
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long
    Public gintInt複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    ''' <summary>
    ''' Compared with gobjPassWord.mintPassWord after the password dialog closes. Any other value
    ''' makes the settings screen show a message and close itself.
    ''' </summary>
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer

    Public gint期首 As Integer
    Public gint締日 As Integer
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer
    Public gHeaderTitle As String
    ''' <summary>
    ''' The report reads this only in the print-at-once case. It trims the value before the blank
    ''' test, so a value of spaces alone counts as blank.
    ''' </summary>
    Public gstrPrinterNm As String
    ''' <summary>1 display, 2 print at once, 3 PDF.</summary>
    Public gintPrintType As Integer
    Public gblnItemTenpo As Boolean
    Public gblnAllTenpo As Boolean

    ''' <summary>
    ''' These four hold Date's default value until assigned, so read them only after they have been
    ''' set.
    ''' </summary>
    Public gdtmS_Date As Date
    Public gdtmE_Date As Date
    Public gdtmS_DateZ As Date
    Public gdtmE_DateZ As Date

    ''' <summary>
    ''' Both tables are shared by every form through this module, so a reader sees whatever rows the
    ''' last writer left.
    ''' </summary>
    Public gdtbMain As New DataTable
    Public gdtbKyaku As New DataTable

    ''' <summary>One row of the aggregation result.</summary>
    Public Structure ItemData
        Dim intDate As Integer
        Dim decKosu As Decimal
        Dim decUrkei As Decimal
        Dim decSori As Decimal
        Dim decKyaku As Decimal
    End Structure
    ''' <summary>
    ''' ItemData is a Structure, so copying gItemData into a local gives an independent copy.
    ''' Changes made to that copy must be assigned back to take effect here.
    ''' </summary>
    Public gItemData As ItemData

    ''' <summary>A report header line of the screen definition.</summary>
    Public Structure 帳票ヘッダー項目
        ''' <summary>
        ''' Each header line has thirty fixed name slots, and gudt帳票ヘッダー項目Data holds five such
        ''' lines.
        ''' </summary>
        Dim mstrHeaderNm1 As String
        Dim mstrHeaderNm2 As String
        Dim mstrHeaderNm3 As String
        Dim mstrHeaderNm4 As String
        Dim mstrHeaderNm5 As String
        Dim mstrHeaderNm6 As String
        Dim mstrHeaderNm7 As String
        Dim mstrHeaderNm8 As String
        Dim mstrHeaderNm9 As String
        Dim mstrHeaderNm10 As String
        Dim mstrHeaderNm11 As String
        Dim mstrHeaderNm12 As String
        Dim mstrHeaderNm13 As String
        Dim mstrHeaderNm14 As String
        Dim mstrHeaderNm15 As String
        Dim mstrHeaderNm16 As String
        Dim mstrHeaderNm17 As String
        Dim mstrHeaderNm18 As String
        Dim mstrHeaderNm19 As String
        Dim mstrHeaderNm20 As String
        Dim mstrHeaderNm21 As String
        Dim mstrHeaderNm22 As String
        Dim mstrHeaderNm23 As String
        Dim mstrHeaderNm24 As String
        Dim mstrHeaderNm25 As String
        Dim mstrHeaderNm26 As String
        Dim mstrHeaderNm27 As String
        Dim mstrHeaderNm28 As String
        Dim mstrHeaderNm29 As String
        Dim mstrHeaderNm30 As String
    End Structure

    '画面定義
    Public gudt項目Data(20) As Frmプリント範囲.mFrmプリント範囲.項目
    ''' <summary>
    ''' VB array bounds are inclusive: this holds 21 item definitions at indices 0-20, so an item
    ''' number can index it directly.
    ''' </summary>
    Public gudtチェックボックス項目Data(2) As Frmプリント範囲.mFrmプリント範囲.チェックボックス項目
    ''' <summary>
    ''' The radio groups reuse the checkbox structure. There are four radio entries (0-3), against
    ''' three checkbox entries (0-2).
    ''' </summary>
    Public gudtラジオボックス項目Data(3) As Frmプリント範囲.mFrmプリント範囲.チェックボックス項目
    ''' <summary>
    ''' Six entries, indices 0-5.
    ''' </summary>
    Public gudtCommandData(5) As Frmプリント範囲.mFrmプリント範囲.コマンド項目
    Public gudt帳票ヘッダー項目Data(4) As 帳票ヘッダー項目

    'ボタン色
    Public gcolB表示 As Color = Color.LightSkyBlue
    ''' <summary>
    ''' Colour pairs (B and F) for the display, print-at-once, PDF and CSV buttons. The first three
    ''' match gintPrintType 1-3.
    ''' </summary>
    Public gcolF表示 As Color = Color.Black
    Public gcolB即印字 As Color = Color.LightGreen
    Public gcolF即印字 As Color = Color.Black
    Public gcolBＰＤＦ As Color = Color.Khaki
    Public gcolFＰＤＦ As Color = Color.Black
    Public gcolBＣＳＶ As Color = Color.Wheat
    Public gcolFＣＳＶ As Color = Color.Black

    '共通クラス
    Public gobjCommDB As New clsCommDB.mclsCommDB
    ''' <summary>
    ''' Each object from here to the end is created once, when the module is first used, and is
    ''' shared by all forms for the whole run.
    ''' </summary>
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjDbnri As New clsDBNRI.mclsDBNRI
    Public gobjBunri As New clsBUNRI.mclsBUNRI
    Public gobjBumon As New clsBUMON.mclsBUMON
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjSiire As New clsSIIRE.mclsSIIRE
    Public gobjMaker As New clsMAKER.mclsMAKER
    Public gobjSyohn As New clsSYOHN.mclsSYOHN
    Public gobjKmf As New clsKMF.mclsKMF
    Public gobjClass As New clsCLASS.mclsCLASS
    Public gobjEigyo As New clsEIGYO.mclsEIGYO
    Public gobjRegmf As New clsREGMF.mclsREGMF
    Public gobjSystm As New clsSYSTM.mclsSYSTM
    Public gobj日付管理 As New cls共通.mCls日付管理
    ''' <summary>
    ''' The settings form opens this one instance with ShowDialog each time. A form shown that way
    ''' is hidden, not disposed, when it closes, so it can be shown again.
    ''' </summary>
    Public gobjPassWord As New frmPassWord.mFrmPassWord

    'フォーム
    Public gFrmプリント範囲 As New Frmプリント範囲.mFrmプリント範囲
    Public gFrm集計明細 As New Frm集計明細.mFrm集計明細
    Public gFrmMs_Get As New frmMS_get.mFrmMs_Get
    Public Frmカレンダー As New FrmH2182MT_カレンダー

End Module
