Option Strict Off
Option Explicit On
Imports clsDBNRI
Imports clsBUMON
Imports clsREGMF
Imports clsSYSTM
Imports clsTANTO
Imports clsSIIRE
Imports clsMAKER
Imports clsSYOHN
Imports clsKMF
Imports clsCLASS
Imports clsEIGYO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Friend WithEvents lblTenki1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order does not matter: sub天候配列設定 places each label by the number in its name.
    ''' </summary>
    Friend WithEvents lblTenki17 As System.Windows.Forms.Label
    Friend WithEvents lblTenki16 As System.Windows.Forms.Label
    Friend WithEvents lblTenki15 As System.Windows.Forms.Label
    Friend WithEvents lblTenki14 As System.Windows.Forms.Label
    Friend WithEvents lblTenki13 As System.Windows.Forms.Label
    Friend WithEvents lblTenki12 As System.Windows.Forms.Label
    Friend WithEvents lblTenki11 As System.Windows.Forms.Label
    Friend WithEvents lblTenki10 As System.Windows.Forms.Label
    Friend WithEvents lblTenki9 As System.Windows.Forms.Label
    Friend WithEvents lblTenki8 As System.Windows.Forms.Label
    Friend WithEvents lblTenki7 As System.Windows.Forms.Label
    Friend WithEvents lblTenki6 As System.Windows.Forms.Label
    Friend WithEvents lblTenki5 As System.Windows.Forms.Label
    Friend WithEvents lblTenki4 As System.Windows.Forms.Label
    Friend WithEvents lblTenki3 As System.Windows.Forms.Label
    Friend WithEvents lblTenki2 As System.Windows.Forms.Label
    Friend WithEvents lblTenki36 As System.Windows.Forms.Label
    Friend WithEvents lblTenki35 As System.Windows.Forms.Label
    Friend WithEvents lblTenki34 As System.Windows.Forms.Label
    Friend WithEvents lblTenki33 As System.Windows.Forms.Label
    Friend WithEvents lblTenki32 As System.Windows.Forms.Label
    Friend WithEvents lblTenki31 As System.Windows.Forms.Label
    Friend WithEvents lblTenki30 As System.Windows.Forms.Label
    Friend WithEvents lblTenki29 As System.Windows.Forms.Label
    Friend WithEvents lblTenki28 As System.Windows.Forms.Label
    Friend WithEvents lblTenki27 As System.Windows.Forms.Label
    Friend WithEvents lblTenki26 As System.Windows.Forms.Label
    Friend WithEvents lblTenki25 As System.Windows.Forms.Label
    Friend WithEvents lblTenki24 As System.Windows.Forms.Label
    Friend WithEvents lblTenki23 As System.Windows.Forms.Label
    Friend WithEvents lblTenki22 As System.Windows.Forms.Label
    Friend WithEvents lblTenki21 As System.Windows.Forms.Label
    Friend WithEvents lblTenki20 As System.Windows.Forms.Label
    Friend WithEvents lblTenki19 As System.Windows.Forms.Label
    Friend WithEvents lblTenki18 As System.Windows.Forms.Label
    Friend WithEvents lblTenki37 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu13 As System.Windows.Forms.Label
    Friend WithEvents lblMUrkei13 As System.Windows.Forms.Label
    Friend WithEvents lblMYyyyMm13 As System.Windows.Forms.Label
    Friend WithEvents lbl年月ToZ As System.Windows.Forms.Label
    Friend WithEvents lbl年月FromZ As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is copied into header name 0 each time the form becomes visible, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Public gstrTitleName As String
    ''' <summary>
    ''' The shown weekday setup reads the module value of the same name rather than this field.
    ''' </summary>
    Public gintIni週開始曜日 As Integer
    ''' <summary>
    ''' This and mint締日 are handed to mobj共通日付 to get the period's first and last dates, so the
    ''' range need not be a calendar month. Both must be set before the form is shown.
    ''' </summary>
    Public mint期首 As Integer
    Public mint締日 As Integer
    Public mintPType As Integer
    ''' <summary>
    ''' Raised for F5, F6 and F7; the host form attaches its handler to it, so the event is Public.
    ''' </summary>
    Public Event Frmプリント範囲_Out As Frmプリント範囲_OutEventHandler 'Frmブリント範囲アウトイベント

    '20150212

    Private mdtmS_Date As Date
    ''' <summary>
    ''' Day cells are filled from the start date until a date passes this end date.
    ''' </summary>
    Private mdtmE_Date As Date
    ''' <summary>
    ''' This inclusive count of days divides each month total to give the daily averages.
    ''' </summary>
    Private mintS_E_DateSa As Integer

    ''' <summary>
    ''' This is the column, 1 to 7, whose weekday Tag matches the start date. The first day goes
    ''' into this cell.
    ''' </summary>
    Private mint開始場所 As Integer
    ''' <summary>
    ''' This is the last cell that received a day, so sub処理開始 walks only the cells from mint開始場所 to
    ''' here.
    ''' </summary>
    Private mint終了場所 As Integer

    ''画面上F-key
    Private Const C_F終了 = 1
    Private Const C_F中止 = 3
    ''' <summary>
    ''' Each key value is both the index into the footer's arrays and the number passed to the
    ''' parent in Frmプリント範囲_Out.
    ''' </summary>
    Private Const C_F印刷 = 5
    Private Const C_F即印刷 = 6
    Private Const C_FＰＤＦ = 7
    Private Const C_F実行 = 12

    ''プリントパターン
    Private Const C_P部門売上 = 1
    Private Const C_P商品売上 = 1
    Private Const C_Pメーカー売上 = 1

End Class
