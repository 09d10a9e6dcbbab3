' Builds index-addressable label arrays for the sales calendar form and then colors its figures
' against the prior year. Each 配列設定 sub copies separately designed labels into a 1-based array: 37
' day cells, 7 weekday headers and 13 monthly rows. These arrays must be filled before
' subZero_Minus_処理 reads them; otherwise the slots it indexes hold no label. subZero_Minus_処理
' walks the 37 cells and uses FncudtDay_Data_Get to map each cell to its udtDay_Data entry through
' intPOS. It then sets each day figure's color, and finally compares the monthly totals using
' their label texts.
Option Explicit On
Option Strict Off

Partial Public Class FrmH2182MT_カレンダー
    Inherits Form

    '日別データの為の構造体
    Structure Ddata
        ''' <summary>
        ''' Current-period values for one day; subZero_Minus_処理 tests each against its Z-suffixed
        ''' counterpart from the prior-year block below.
        ''' </summary>
        Dim intKyaku As Integer '客数
        Dim intKosu As Integer  '個数
        Dim lngUrkei As Long    '売上
        Dim intSori As Integer  '粗利
        '前年データ
        Dim intKyakuZ As Integer '客数
        Dim intKosuZ As Integer  '個数
        Dim lngUrkeiZ As Long    '売上
        Dim intSoriZ As Integer  '粗利

        ''' <summary>
        ''' Calendar cell number (1 to 37) that this day's data belongs to. FncudtDay_Data_Get
        ''' matches it against a cell index, so an entry left at the default 0 is never found,
        ''' because cell indexes start at 1.
        ''' </summary>
        Dim intPOS As Integer
    End Structure

    '月間データの為の構造体
    Structure Mdata
        Dim intYyyymm As Integer '年月
        Dim intKosu As Integer  '個数
        Dim lngUrkei As Long    '売上
    End Structure

    'クラスからフォームへの参照宣言
    Public Delegate Sub Frmプリント範囲_OutEventHandler(ByVal e As Integer)
    ''' <summary>
    ''' Colors the four day figures in every calendar cell, then the four monthly totals. A figure
    ''' turns Gray when its current value is 0, or Red when the prior-year value is larger. Labels
    ''' meeting neither condition keep whatever ForeColor they already had, because this sub only
    ''' ever assigns Gray or Red.
    ''' </summary>
    Private Sub subZero_Minus_処理()
        Dim I_j As Integer
        Dim I_b As Integer
        For I_j = 1 To 37
            ' Cells whose day text converts to 0 are skipped. The text must be numeric, because
            ' CInt raises an exception on text it cannot convert.
            If CInt(lblDay(I_j).Text) <> 0 Then
                ' Translates the grid position into an index of udtDay_Data; a result of 0 means
                ' no entry claims this cell, so its labels are left untouched.
                I_b = FncudtDay_Data_Get(I_j)
                If I_b <> 0 Then
                    ' Example: for cell 10, suppose udtDay_Data(8).intPOS = 10, giving I_b = 8. If
                    ' intKyaku = 0, the cell turns Gray. If intKyaku = 50 and intKyakuZ = 60, it
                    ' turns Red. If intKyaku = 60 and intKyakuZ = 50, the color is unchanged.
                    ' Equal values also leave the color unchanged.
                    If udtDay_Data(I_b).intKyaku = 0 Then lblKyaku(I_j).ForeColor = Color.Gray Else If udtDay_Data(I_b).intKyakuZ > udtDay_Data(I_b).intKyaku Then lblKyaku(I_j).ForeColor = Color.Red
                    If udtDay_Data(I_b).intKosu = 0 Then lblKosu(I_j).ForeColor = Color.Gray Else If udtDay_Data(I_b).intKosuZ > udtDay_Data(I_b).intKosu Then lblKosu(I_j).ForeColor = Color.Red
                    ' Sales are Long but are compared after CInt. A value outside the Integer
                    ' range therefore raises OverflowException instead of being compared.
                    If CInt(udtDay_Data(I_b).lngUrkei) = 0 Then lblURKEI(I_j).ForeColor = Color.Gray Else If CInt(udtDay_Data(I_b).lngUrkeiZ) > CInt(udtDay_Data(I_b).lngUrkei) Then lblURKEI(I_j).ForeColor = Color.Red
                    If udtDay_Data(I_b).intSori = 0 Then lblSori(I_j).ForeColor = Color.Gray Else If udtDay_Data(I_b).intSoriZ > udtDay_Data(I_b).intSori Then lblSori(I_j).ForeColor = Color.Red
                End If
            End If
        Next I_j
        '月間データ
        If CLng(lblKyaku_M.Text) < CLng(lblKyaku_MZ.Text) Then lblKyaku_M.ForeColor = Color.Red
        ' Monthly totals are read back from label text with CLng, so every current and prior-year
        ' label must hold numeric text. These totals only turn Red, when current is less than
        ' prior; they never turn Gray.
        If CLng(lblKosu_M.Text) < CLng(lblKosu_MZ.Text) Then lblKosu_M.ForeColor = Color.Red
        If CLng(lblUrkei_M.Text) < CLng(lblUrkei_MZ.Text) Then lblUrkei_M.ForeColor = Color.Red
        If CLng(lblSori_M.Text) < CLng(lblSori_MZ.Text) Then lblSori_M.ForeColor = Color.Red
    End Sub
    ''' <summary>
    ''' Linear search of udtDay_Data indexes 1 to 31 for the entry whose intPOS equals the given
    ''' cell number. It returns that index, or 0 when nothing matches.
    ''' </summary>
    Private Function FncudtDay_Data_Get(intPos As Integer) As Integer
        '戻り値=0 データ無し
        Dim I_j As Integer
        ' 0 is the not-found result that subZero_Minus_処理 checks before touching udtDay_Data.
        FncudtDay_Data_Get = 0
        For I_j = 1 To 31
            ' The first (lowest) matching index wins. If two entries carry the same intPOS, the
            ' later one is never returned.
            If udtDay_Data(I_j).intPOS = intPos Then
                FncudtDay_Data_Get = I_j
                Exit For
            End If
        Next I_j
    End Function
    ''' <summary>
    ''' Weekday header labels occupy indexes 1 to 7; index 0 is not assigned.
    ''' </summary>
    Private Sub sub曜日配列設定()
        lblYoubi(1) = lblYoubi1
        lblYoubi(2) = lblYoubi2
        lblYoubi(3) = lblYoubi3
        lblYoubi(4) = lblYoubi4
        lblYoubi(5) = lblYoubi5
        lblYoubi(6) = lblYoubi6
        lblYoubi(7) = lblYoubi7
    End Sub
    ''' <summary>
    ''' Day-cell labels occupy indexes 1 to 37. This cell index is the one compared with intPOS, and
    ''' it is shared by the box, customer, count, sales, profit and weather arrays, so index n in
    ''' each of them refers to the same calendar cell.
    ''' </summary>
    Private Sub sub日付配列設定()
        lblDay(1) = lblDay1
        lblDay(2) = lblDay2
        lblDay(3) = lblDay3
        lblDay(4) = lblDay4
        lblDay(5) = lblDay5
        lblDay(6) = lblDay6
        lblDay(7) = lblDay7
        lblDay(8) = lblDay8
        lblDay(9) = lblDay9
        lblDay(10) = lblDay10
        lblDay(11) = lblDay11
        lblDay(12) = lblDay12
        lblDay(13) = lblDay13
        lblDay(14) = lblDay14
        lblDay(15) = lblDay15
        lblDay(16) = lblDay16
        lblDay(17) = lblDay17
        lblDay(18) = lblDay18
        lblDay(19) = lblDay19
        lblDay(20) = lblDay20
        lblDay(21) = lblDay21
        lblDay(22) = lblDay22
        lblDay(23) = lblDay23
        lblDay(24) = lblDay24
        lblDay(25) = lblDay25
        lblDay(26) = lblDay26
        lblDay(27) = lblDay27
        lblDay(28) = lblDay28
        lblDay(29) = lblDay29
        lblDay(30) = lblDay30
        lblDay(31) = lblDay31
        lblDay(32) = lblDay32
        lblDay(33) = lblDay33
        lblDay(34) = lblDay34
        lblDay(35) = lblDay35
        lblDay(36) = lblDay36
        lblDay(37) = lblDay37
    End Sub
    ''' <summary>
    ''' Fills cells 1 to 37 in the same numbering as lblDay.
    ''' </summary>
    Private Sub subＢＯＸ配列設定()
        lblBox(1) = lblBox1
        lblBox(2) = lblBox2
        lblBox(3) = lblBox3
        lblBox(4) = lblBox4
        lblBox(5) = lblBox5
        lblBox(6) = lblBox6
        lblBox(7) = lblBox7
        lblBox(8) = lblBox8
        lblBox(9) = lblBox9
        lblBox(10) = lblBox10
        lblBox(11) = lblBox11
        lblBox(12) = lblBox12
        lblBox(13) = lblBox13
        lblBox(14) = lblBox14
        lblBox(15) = lblBox15
        lblBox(16) = lblBox16
        lblBox(17) = lblBox17
        lblBox(18) = lblBox18
        lblBox(19) = lblBox19
        lblBox(20) = lblBox20
        lblBox(21) = lblBox21
        lblBox(22) = lblBox22
        lblBox(23) = lblBox23
        lblBox(24) = lblBox24
        lblBox(25) = lblBox25
        lblBox(26) = lblBox26
        lblBox(27) = lblBox27
        lblBox(28) = lblBox28
        lblBox(29) = lblBox29
        lblBox(30) = lblBox30
        lblBox(31) = lblBox31
        lblBox(32) = lblBox32
        lblBox(33) = lblBox33
        lblBox(34) = lblBox34
        lblBox(35) = lblBox35
        lblBox(36) = lblBox36
        lblBox(37) = lblBox37
    End Sub
    ''' <summary>
    ''' Customer-count labels for cells 1 to 37; subZero_Minus_処理 sets their color from intKyaku and
    ''' intKyakuZ.
    ''' </summary>
    Private Sub sub客数配列設定()
        lblKyaku(1) = lblKyaku1
        lblKyaku(2) = lblKyaku2
        lblKyaku(3) = lblKyaku3
        lblKyaku(4) = lblKyaku4
        lblKyaku(5) = lblKyaku5
        lblKyaku(6) = lblKyaku6
        lblKyaku(7) = lblKyaku7
        lblKyaku(8) = lblKyaku8
        lblKyaku(9) = lblKyaku9
        lblKyaku(10) = lblKyaku10
        lblKyaku(11) = lblKyaku11
        lblKyaku(12) = lblKyaku12
        lblKyaku(13) = lblKyaku13
        lblKyaku(14) = lblKyaku14
        lblKyaku(15) = lblKyaku15
        lblKyaku(16) = lblKyaku16
        lblKyaku(17) = lblKyaku17
        lblKyaku(18) = lblKyaku18
        lblKyaku(19) = lblKyaku19
        lblKyaku(20) = lblKyaku20
        lblKyaku(21) = lblKyaku21
        lblKyaku(22) = lblKyaku22
        lblKyaku(23) = lblKyaku23
        lblKyaku(24) = lblKyaku24
        lblKyaku(25) = lblKyaku25
        lblKyaku(26) = lblKyaku26
        lblKyaku(27) = lblKyaku27
        lblKyaku(28) = lblKyaku28
        lblKyaku(29) = lblKyaku29
        lblKyaku(30) = lblKyaku30
        lblKyaku(31) = lblKyaku31
        lblKyaku(32) = lblKyaku32
        lblKyaku(33) = lblKyaku33
        lblKyaku(34) = lblKyaku34
        lblKyaku(35) = lblKyaku35
        lblKyaku(36) = lblKyaku36
        lblKyaku(37) = lblKyaku37
    End Sub
    ''' <summary>
    ''' Item-count labels for cells 1 to 37; their color comes from intKosu and intKosuZ.
    ''' </summary>
    Private Sub sub個数配列設定()
        lblKosu(1) = lblKosu1
        lblKosu(2) = lblKosu2
        lblKosu(3) = lblKosu3
        lblKosu(4) = lblKosu4
        lblKosu(5) = lblKosu5
        lblKosu(6) = lblKosu6
        lblKosu(7) = lblKosu7
        lblKosu(8) = lblKosu8
        lblKosu(9) = lblKosu9
        lblKosu(10) = lblKosu10
        lblKosu(11) = lblKosu11
        lblKosu(12) = lblKosu12
        lblKosu(13) = lblKosu13
        lblKosu(14) = lblKosu14
        lblKosu(15) = lblKosu15
        lblKosu(16) = lblKosu16
        lblKosu(17) = lblKosu17
        lblKosu(18) = lblKosu18
        lblKosu(19) = lblKosu19
        lblKosu(20) = lblKosu20
        lblKosu(21) = lblKosu21
        lblKosu(22) = lblKosu22
        lblKosu(23) = lblKosu23
        lblKosu(24) = lblKosu24
        lblKosu(25) = lblKosu25
        lblKosu(26) = lblKosu26
        lblKosu(27) = lblKosu27
        lblKosu(28) = lblKosu28
        lblKosu(29) = lblKosu29
        lblKosu(30) = lblKosu30
        lblKosu(31) = lblKosu31
        lblKosu(32) = lblKosu32
        lblKosu(33) = lblKosu33
        lblKosu(34) = lblKosu34
        lblKosu(35) = lblKosu35
        lblKosu(36) = lblKosu36
        lblKosu(37) = lblKosu37
    End Sub
    ''' <summary>
    ''' Sales labels for cells 1 to 37; their color comes from lngUrkei and lngUrkeiZ.
    ''' </summary>
    Private Sub sub売上配列設定()
        lblURKEI(1) = lblUrkei1
        lblURKEI(2) = lblUrkei2
        lblURKEI(3) = lblUrkei3
        lblURKEI(4) = lblUrkei4
        lblURKEI(5) = lblUrkei5
        lblURKEI(6) = lblUrkei6
        lblURKEI(7) = lblUrkei7
        lblURKEI(8) = lblUrkei8
        lblURKEI(9) = lblUrkei9
        lblURKEI(10) = lblUrkei10
        lblURKEI(11) = lblUrkei11
        lblURKEI(12) = lblUrkei12
        lblURKEI(13) = lblUrkei13
        lblURKEI(14) = lblUrkei14
        lblURKEI(15) = lblUrkei15
        lblURKEI(16) = lblUrkei16
        lblURKEI(17) = lblUrkei17
        lblURKEI(18) = lblUrkei18
        lblURKEI(19) = lblUrkei19
        lblURKEI(20) = lblUrkei20
        lblURKEI(21) = lblUrkei21
        lblURKEI(22) = lblUrkei22
        lblURKEI(23) = lblUrkei23
        lblURKEI(24) = lblUrkei24
        lblURKEI(25) = lblUrkei25
        lblURKEI(26) = lblUrkei26
        lblURKEI(27) = lblUrkei27
        lblURKEI(28) = lblUrkei28
        lblURKEI(29) = lblUrkei29
        lblURKEI(30) = lblUrkei30
        lblURKEI(31) = lblUrkei31
        lblURKEI(32) = lblUrkei32
        lblURKEI(33) = lblUrkei33
        lblURKEI(34) = lblUrkei34
        lblURKEI(35) = lblUrkei35
        lblURKEI(36) = lblUrkei36
        lblURKEI(37) = lblUrkei37
    End Sub
    ''' <summary>
    ''' Gross-profit labels for cells 1 to 37; their color comes from intSori and intSoriZ.
    ''' </summary>
    Private Sub sub粗利配列設定()
        lblSori(1) = lblSori1
        lblSori(2) = lblSori2
        lblSori(3) = lblSori3
        lblSori(4) = lblSori4
        lblSori(5) = lblSori5
        lblSori(6) = lblSori6
        lblSori(7) = lblSori7
        lblSori(8) = lblSori8
        lblSori(9) = lblSori9
        lblSori(10) = lblSori10
        lblSori(11) = lblSori11
        lblSori(12) = lblSori12
        lblSori(13) = lblSori13
        lblSori(14) = lblSori14
        lblSori(15) = lblSori15
        lblSori(16) = lblSori16
        lblSori(17) = lblSori17
        lblSori(18) = lblSori18
        lblSori(19) = lblSori19
        lblSori(20) = lblSori20
        lblSori(21) = lblSori21
        lblSori(22) = lblSori22
        lblSori(23) = lblSori23
        lblSori(24) = lblSori24
        lblSori(25) = lblSori25
        lblSori(26) = lblSori26
        lblSori(27) = lblSori27
        lblSori(28) = lblSori28
        lblSori(29) = lblSori29
        lblSori(30) = lblSori30
        lblSori(31) = lblSori31
        lblSori(32) = lblSori32
        lblSori(33) = lblSori33
        lblSori(34) = lblSori34
        lblSori(35) = lblSori35
        lblSori(36) = lblSori36
        lblSori(37) = lblSori37
    End Sub
    ''' <summary>
    ''' Weather labels for cells 1 to 37; subZero_Minus_処理 does not use them.
    ''' </summary>
    Private Sub sub天候配列設定()
        lblTenki(1) = lblTenki1
        lblTenki(2) = lblTenki2
        lblTenki(3) = lblTenki3
        lblTenki(4) = lblTenki4
        lblTenki(5) = lblTenki5
        lblTenki(6) = lblTenki6
        lblTenki(7) = lblTenki7
        lblTenki(8) = lblTenki8
        lblTenki(9) = lblTenki9
        lblTenki(10) = lblTenki10
        lblTenki(11) = lblTenki11
        lblTenki(12) = lblTenki12
        lblTenki(13) = lblTenki13
        lblTenki(14) = lblTenki14
        lblTenki(15) = lblTenki15
        lblTenki(16) = lblTenki16
        lblTenki(17) = lblTenki17
        lblTenki(18) = lblTenki18
        lblTenki(19) = lblTenki19
        lblTenki(20) = lblTenki20
        lblTenki(21) = lblTenki21
        lblTenki(22) = lblTenki22
        lblTenki(23) = lblTenki23
        lblTenki(24) = lblTenki24
        lblTenki(25) = lblTenki25
        lblTenki(26) = lblTenki26
        lblTenki(27) = lblTenki27
        lblTenki(28) = lblTenki28
        lblTenki(29) = lblTenki29
        lblTenki(30) = lblTenki30
        lblTenki(31) = lblTenki31
        lblTenki(32) = lblTenki32
        lblTenki(33) = lblTenki33
        lblTenki(34) = lblTenki34
        lblTenki(35) = lblTenki35
        lblTenki(36) = lblTenki36
        lblTenki(37) = lblTenki37
    End Sub
    ''' <summary>
    ''' The three month arrays share indices 1 to 13, so row n of each belongs together.
    ''' </summary>
    Private Sub sub月間売上配列設定()
        lblMYyyyMm(1) = lblMYyyyMm1
        lblMYyyyMm(2) = lblMYyyyMm2
        lblMYyyyMm(3) = lblMYyyyMm3
        lblMYyyyMm(4) = lblMYyyyMm4
        lblMYyyyMm(5) = lblMYyyyMm5
        lblMYyyyMm(6) = lblMYyyyMm6
        lblMYyyyMm(7) = lblMYyyyMm7
        lblMYyyyMm(8) = lblMYyyyMm8
        lblMYyyyMm(9) = lblMYyyyMm9
        lblMYyyyMm(10) = lblMYyyyMm10
        lblMYyyyMm(11) = lblMYyyyMm11
        lblMYyyyMm(12) = lblMYyyyMm12
        lblMYyyyMm(13) = lblMYyyyMm13
        lblMUrkei(1) = lblMUrkei1
        lblMUrkei(2) = lblMUrkei2
        lblMUrkei(3) = lblMUrkei3
        lblMUrkei(4) = lblMUrkei4
        lblMUrkei(5) = lblMUrkei5
        lblMUrkei(6) = lblMUrkei6
        lblMUrkei(7) = lblMUrkei7
        lblMUrkei(8) = lblMUrkei8
        lblMUrkei(9) = lblMUrkei9
        lblMUrkei(10) = lblMUrkei10
        lblMUrkei(11) = lblMUrkei11
        lblMUrkei(12) = lblMUrkei12
        lblMUrkei(13) = lblMUrkei13
        lblMKosu(1) = lblMKosu1
        lblMKosu(2) = lblMKosu2
        lblMKosu(3) = lblMKosu3
        lblMKosu(4) = lblMKosu4
        lblMKosu(5) = lblMKosu5
        lblMKosu(6) = lblMKosu6
        lblMKosu(7) = lblMKosu7
        lblMKosu(8) = lblMKosu8
        lblMKosu(9) = lblMKosu9
        lblMKosu(10) = lblMKosu10
        lblMKosu(11) = lblMKosu11
        lblMKosu(12) = lblMKosu12
        lblMKosu(13) = lblMKosu13
    End Sub
End Class
