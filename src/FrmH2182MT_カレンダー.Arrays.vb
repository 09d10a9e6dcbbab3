Partial Public Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Slots 1 to 31 hold the period's days in date order and slot 32 holds the month totals with
    ''' prior figures; slot 0 is never read.
    ''' </summary>
    Public udtDay_Data(33) As Ddata
    ''' <summary>
    ''' Slots 1 to 12 fill rows 2 to 13 of the monthly list.
    ''' </summary>
    Public udtMonth_Data(12) As Mdata
    Private Fkey(24) As Boolean
    Private lblYoubi(7) As Label
    Private intYoubi(7) As Integer
    ''' <summary>
    ''' Element 0 of each 37-cell label array stays Nothing, so cell n is at index n.
    ''' </summary>
    Private lblDay(37) As Label
    Private lblBox(37) As Label
    Private lblKyaku(37) As Label
    Private lblKosu(37) As Label
    Private lblURKEI(37) As Label
    Private lblSori(37) As Label
    Private lblTenki(37) As Label
    Private lblMYyyyMm(13) As Label
    Private lblMUrkei(13) As Label
    Private lblMKosu(13) As Label
    '
    '共通クラス
    '
    Private mobj共通日付 As New cls共通.mCls日付管理
    Private mobj4OUT5IN As New cls共通.mcls4Out5in

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
