' Stand-in for the company range-screen library (Frmプリント範囲), which can't be had.
' The host hands it the definitions of its items, radio and checkbox groups; the screen lays
' them out, looks up the names of the codes entered, checks them, and tells the host what the
' user does through its events.
Imports System.Collections.Generic

Namespace Frmプリント範囲

    Public Class mFrmプリント範囲
        Inherits Form

        ''' <summary>One input item of the screen definition (index = item number).</summary>
        Public Structure 項目
            Dim mstrName As String
            Dim mintFlag As Integer
            Dim mintKey As Integer
            Dim mintPosX As Integer
            Dim mintPosY As Integer
            Dim mintIndex As Integer
            Dim mintTabStop As Integer
            Dim mintHome As Integer
            Dim mintOrder As Integer
            Dim mintNoteFlag As Integer
            Dim mstrNoteContents As String
            Dim mintToTxtFlag As Integer
            Dim mlngInitFrom As Long
            Dim mlngInitTo As Long
            Dim mintNnsMaxByte As Integer
            Dim mintCopyFlag As Integer
            Dim mstrMemo1 As String
            Dim mstrMemo2 As String
        End Structure

        ''' <summary>A radio or checkbox group: its box and up to six choices.</summary>
        Public Structure チェックボックス項目
            Dim mintFlag As Integer
            Dim mstrGbxNm As String
            Dim mintLocationX As Integer
            Dim mintLocationY As Integer
            Dim mintSizeWidth As Integer
            Dim mintSizeHeight As Integer
            Dim mblnchkNm1Flag As Boolean
            Dim mintchkNm1_X As Integer
            Dim mintchkNm1_Y As Integer
            Dim mstrchkNm1 As String
            Dim mblnchkNm1_Chk As Boolean
            Dim mblnchkNm2Flag As Boolean
            Dim mintchkNm2_X As Integer
            Dim mintchkNm2_Y As Integer
            Dim mstrchkNm2 As String
            Dim mblnchkNm2_Chk As Boolean
            Dim mblnchkNm3Flag As Boolean
            Dim mintchkNm3_X As Integer
            Dim mintchkNm3_Y As Integer
            Dim mstrchkNm3 As String
            Dim mblnchkNm3_Chk As Boolean
            Dim mblnchkNm4Flag As Boolean
            Dim mintchkNm4_X As Integer
            Dim mintchkNm4_Y As Integer
            Dim mstrchkNm4 As String
            Dim mblnchkNm4_Chk As Boolean
            Dim mblnchkNm5Flag As Boolean
            Dim mintchkNm5_X As Integer
            Dim mintchkNm5_Y As Integer
            Dim mstrchkNm5 As String
            Dim mblnchkNm5_Chk As Boolean
            Dim mblnchkNm6Flag As Boolean
            Dim mintchkNm6_X As Integer
            Dim mintchkNm6_Y As Integer
            Dim mstrchkNm6 As String
            Dim mblnchkNm6_Chk As Boolean
        End Structure

        ''' <summary>One part of the program's command line.</summary>
        Public Structure コマンド項目
            Dim mstrConnand As String
        End Structure

        Public Event Frmプリント範囲_Out(ByVal e As Integer)
        Public Event Frmプリント範囲_ShownGo()
        Public Event Frmプリント範囲_Disp_New_Go()
        Public Event Frmプリント範囲_TxtIn(ByVal e As Integer)
        Public Event Frmプリント範囲_Lost(ByVal e As Integer)
        Public Event Frmプリント範囲_Got(ByVal e As Integer)
        Public Event Frmプリント範囲_Txtchg(ByVal e As Integer)
        Public Event Frmプリント範囲_Rbn1Chg(ByVal e As Integer)
        Public Event Frmプリント範囲_Rbn2Chg(ByVal e As Integer)
        Public Event Frmプリント範囲_Rbn3Chg(ByVal e As Integer)
        Public Event Frmプリント範囲_Chk1Chg(ByVal e As Integer)
        Public Event Frmプリント範囲_Chk2chg(ByVal e As Integer)
        Public Event Frmプリント範囲_Chk3chg(ByVal e As Integer)

        Public gudt項目Data() As 項目
        Public gudtチェックボックス項目Data() As チェックボックス項目
        Public gudtラジオボックス項目Data() As チェックボックス項目
        Public gudtCommandData() As コマンド項目
        Public mstr画面定義_File As String
        Public Fkey(24) As Boolean
        Public mcnnMate As NpgsqlConnection
        Public gobjCommDB As clsCommDB.mclsCommDB
        Public glngIni担当者 As Long
        Public mblnChk_Cancel As Boolean
        Public mblnERR_On As Boolean

        Public WithEvents CntHP As New cntHaedPanel.cntHeadPanel
        Public WithEvents CntFP As New cntFkeyPanel.cntFkeyPanel

        Public lbl店舗 As New Label, txt店舗From As New NnsTextBox.NnsTextBox, txt店舗To As New NnsTextBox.NnsTextBox
        Public lbl店舗NmFrom As New Label, lbl店舗NmTo As New Label
        Public lbl年月 As New Label, txt年月From As New NnsTextBox.NnsTextBox
        Public txt日付From As New NnsTextBox.NnsTextBox, cbo日付From As New ComboBox
        Public txt年月日From As New NnsTextBox.NnsTextBox
        Public lbl部門 As New Label, txt部門From As New NnsTextBox.NnsTextBox, lbl部門から As New Label
        Public txt部門To As New NnsTextBox.NnsTextBox, lbl部門NmFrom As New Label, lbl部門NmTo As New Label
        Public cbo部門To As New ComboBox
        Public lbl商品 As New Label, txt商品From As New NnsTextBox.NnsTextBox, lbl商品NmFrom As New Label
        Public Cbo商品From As New ComboBox
        Public lblメーカー As New Label, txtメーカーFrom As New NnsTextBox.NnsTextBox, lblメーカーNmFrom As New Label
        Public cboメーカーFrom As New ComboBox
        Public rbn1_1, rbn1_2, rbn1_3, rbn3_1, rbn3_2 As RadioButton
        Public chk1_1, chk1_2 As CheckBox

        ''' <summary>The controls of one item and the master its codes name.</summary>
        Private Class 項目Ctl
            Public intNo As Integer
            Public lbl As Label
            Public txtFrom As NnsTextBox.NnsTextBox
            Public lblKara As Label
            Public txtTo As NnsTextBox.NnsTextBox
            Public lblNmFrom As Label
            Public lblNmTo As Label
            Public cbo As ComboBox
            Public cboTarget As NnsTextBox.NnsTextBox
            Public strTable As String
            Public blnErr As Boolean
        End Class

        Private ReadOnly mItems As New Dictionary(Of Integer, 項目Ctl)
        Private ReadOnly mGroups As New List(Of GroupBox)
        Private ReadOnly mFirstText As New Dictionary(Of TextBox, String)
        Private ReadOnly mFirstCheck As New Dictionary(Of ButtonBase, Boolean)

        Public Sub New()
            KeyPreview = True
            ControlBox = False
            StartPosition = FormStartPosition.CenterScreen
            FormBorderStyle = FormBorderStyle.FixedSingle
            ClientSize = New Size(1016, 726)
            CntHP.SetBounds(0, 0, 1008, 88)
            CntFP.SetBounds(0, 626, 1016, 100)
            Controls.Add(CntHP)
            Controls.Add(CntFP)
            sub項目登録(1, lbl店舗, txt店舗From, New Label, txt店舗To, lbl店舗NmFrom, lbl店舗NmTo, Nothing, Nothing, "tenpo")
            sub項目登録(2, lbl年月, txt年月From, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
            sub項目登録(3, New Label, txt日付From, Nothing, Nothing, Nothing, Nothing, cbo日付From, txt日付From, "")
            sub項目登録(6, lbl部門, txt部門From, lbl部門から, txt部門To, lbl部門NmFrom, lbl部門NmTo, cbo部門To, txt部門To, "bumon")
            sub項目登録(8, lblメーカー, txtメーカーFrom, Nothing, Nothing, lblメーカーNmFrom, Nothing, cboメーカーFrom, txtメーカーFrom, "maker")
            sub項目登録(9, lbl商品, txt商品From, Nothing, Nothing, lbl商品NmFrom, Nothing, Cbo商品From, txt商品From, "syohn")
            sub項目登録(20, New Label, txt年月日From, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
            Dim rbn1 As ButtonBase() = subグループ作成(1, True)
            subグループ作成(2, True)
            Dim rbn3 As ButtonBase() = subグループ作成(3, True)
            Dim chk1 As ButtonBase() = subグループ作成(4, False)
            subグループ作成(5, False)
            rbn1_1 = CType(rbn1(1), RadioButton) : rbn1_2 = CType(rbn1(2), RadioButton) : rbn1_3 = CType(rbn1(3), RadioButton)
            rbn3_1 = CType(rbn3(1), RadioButton) : rbn3_2 = CType(rbn3(2), RadioButton)
            chk1_1 = CType(chk1(1), CheckBox) : chk1_2 = CType(chk1(2), CheckBox)
        End Sub

        Private Sub sub項目登録(ByVal intNo As Integer, lbl As Label, txtFrom As NnsTextBox.NnsTextBox, lblKara As Label,
                             txtTo As NnsTextBox.NnsTextBox, lblNmFrom As Label, lblNmTo As Label,
                             cbo As ComboBox, cboTarget As NnsTextBox.NnsTextBox, strTable As String)
            Dim item As New 項目Ctl With {.intNo = intNo, .lbl = lbl, .txtFrom = txtFrom, .lblKara = lblKara, .txtTo = txtTo,
                .lblNmFrom = lblNmFrom, .lblNmTo = lblNmTo, .cbo = cbo, .cboTarget = cboTarget, .strTable = strTable}
            mItems(intNo) = item
            For Each ctl As Control In New Control() {lbl, txtFrom, lblKara, txtTo, lblNmFrom, lblNmTo, cbo}
                If ctl IsNot Nothing Then
                    ctl.Visible = False
                    Controls.Add(ctl)
                End If
            Next
            For Each txt As NnsTextBox.NnsTextBox In New NnsTextBox.NnsTextBox() {txtFrom, txtTo}
                If txt IsNot Nothing Then
                    txt.NnsSelAll = True
                    AddHandler txt.Enter, Sub() RaiseEvent Frmプリント範囲_Got(intNo)
                    AddHandler txt.TextChanged, Sub() RaiseEvent Frmプリント範囲_Txtchg(intNo)
                    AddHandler txt.Leave, Sub() sub項目Leave(item)
                End If
            Next
            If cbo IsNot Nothing Then
                cbo.DropDownStyle = ComboBoxStyle.DropDownList
                cbo.TabStop = False
                ' Filled when the box is entered: Mono sizes the list before DropDown is raised.
                AddHandler cbo.Enter, Sub() sub一覧作成(item)
                AddHandler cbo.SelectionChangeCommitted,
                    Sub()
                        If cbo.SelectedItem Is Nothing Then Exit Sub
                        item.cboTarget.Text = Split(CStr(cbo.SelectedItem), " ")(0)
                        sub項目Leave(item)
                    End Sub
            End If
        End Sub

        ''' <summary>Group box k (1-3 radio groups, 4-5 checkbox groups) with six choices.</summary>
        Private Function subグループ作成(ByVal intGroup As Integer, ByVal blnRadio As Boolean) As ButtonBase()
            Dim gbx As New GroupBox With {.Visible = False, .Tag = intGroup}
            Dim choices(6) As ButtonBase
            For j As Integer = 1 To 6
                If blnRadio Then
                    Dim rbn As New RadioButton
                    AddHandler rbn.CheckedChanged, AddressOf Rbn_CheckedChanged
                    choices(j) = rbn
                Else
                    Dim chk As New CheckBox
                    AddHandler chk.CheckedChanged, AddressOf Chk_CheckedChanged
                    choices(j) = chk
                End If
                choices(j).Tag = j
                choices(j).Visible = False
                choices(j).AutoSize = True
                gbx.Controls.Add(choices(j))
            Next
            mGroups.Add(gbx)
            Controls.Add(gbx)
            Return choices
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            glngIni担当者 = CLng(Val(gobjCommDB.Xml初期設定.Xml担当者))
            For Each item As 項目Ctl In mItems.Values
                sub項目配置(item)
            Next
            ' The groups come after the items, so the first checks' events see the first values.
            For Each gbx As GroupBox In mGroups
                Dim intGroup As Integer = CInt(gbx.Tag)
                If intGroup <= 3 Then
                    subグループ配置(gbx, gudtラジオボックス項目Data, intGroup)
                Else
                    subグループ配置(gbx, gudtチェックボックス項目Data, intGroup - 3)
                End If
            Next
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            RaiseEvent Frmプリント範囲_ShownGo()
            mFirstText.Clear()
            For Each item As 項目Ctl In mItems.Values
                mFirstText(item.txtFrom) = item.txtFrom.Text
                If item.txtTo IsNot Nothing Then mFirstText(item.txtTo) = item.txtTo.Text
            Next
            mFirstCheck.Clear()
            For Each gbx As GroupBox In mGroups
                For Each ctl As Control In gbx.Controls
                    mFirstCheck(CType(ctl, ButtonBase)) = If(TypeOf ctl Is RadioButton, CType(ctl, RadioButton).Checked, CType(ctl, CheckBox).Checked)
                Next
            Next
        End Sub

        Private Sub sub項目配置(item As 項目Ctl)
            If gudt項目Data Is Nothing OrElse item.intNo > UBound(gudt項目Data) Then Exit Sub
            Dim def As 項目 = gudt項目Data(item.intNo)
            Dim blnShow As Boolean = def.mintFlag = 1
            Dim intX As Integer = def.mintPosX
            Dim intW As Integer = Math.Max(48, 12 + 9 * def.mintNnsMaxByte)
            item.lbl.Text = Trim(def.mstrName)
            item.lbl.SetBounds(intX, def.mintPosY + 3, 130, 20)
            item.lbl.Visible = blnShow
            intX += 130
            For Each txt As NnsTextBox.NnsTextBox In New NnsTextBox.NnsTextBox() {item.txtFrom, item.txtTo}
                If txt Is Nothing Then Continue For
                Dim lblNm As Label = If(txt Is item.txtFrom, item.lblNmFrom, item.lblNmTo)
                If txt Is item.txtTo Then
                    blnShow = blnShow AndAlso def.mintToTxtFlag = 1
                    item.lblKara.Text = "～"
                    item.lblKara.SetBounds(intX, def.mintPosY + 3, 24, 20)
                    item.lblKara.Visible = blnShow
                    intX += 24
                End If
                txt.NnsMaxByte = def.mintNnsMaxByte
                txt.TabIndex = def.mintIndex * 2 + If(txt Is item.txtTo, 1, 0)
                txt.TabStop = def.mintTabStop = 1
                txt.SetBounds(intX, def.mintPosY, intW, 22)
                txt.Visible = blnShow
                txt.Text = Fnc初期値(item, def, txt Is item.txtTo)
                intX += intW + 4
                If lblNm IsNot Nothing Then
                    lblNm.SetBounds(intX, def.mintPosY + 3, 150, 20)
                    lblNm.Visible = blnShow
                    lblNm.Text = Fnc名称取得(item, txt.Text)
                    intX += 154
                End If
                If item.cbo IsNot Nothing AndAlso item.cboTarget Is txt Then
                    item.cbo.SetBounds(intX, def.mintPosY, 24, 22)
                    item.cbo.DropDownWidth = 260
                    item.cbo.Visible = blnShow
                End If
            Next
        End Sub

        Private Function Fnc初期値(item As 項目Ctl, def As 項目, blnTo As Boolean) As String
            Select Case item.intNo
                Case 2
                    Return Format(Now, "yyyy/MM")
                Case 3, 20
                    Return ""
                Case Else
                    Return Format(If(blnTo, def.mlngInitTo, def.mlngInitFrom), New String("0"c, Math.Max(def.mintNnsMaxByte, 1)))
            End Select
        End Function

        Private Sub subグループ配置(gbx As GroupBox, defs() As チェックボックス項目, ByVal intI As Integer)
            If defs Is Nothing OrElse intI > UBound(defs) Then Exit Sub
            Dim def As チェックボックス項目 = defs(intI)
            gbx.Text = Trim(def.mstrGbxNm)
            gbx.SetBounds(def.mintLocationX, def.mintLocationY, def.mintSizeWidth, def.mintSizeHeight)
            gbx.Visible = def.mintFlag = 1
            Dim flags() As Boolean = {False, def.mblnchkNm1Flag, def.mblnchkNm2Flag, def.mblnchkNm3Flag, def.mblnchkNm4Flag, def.mblnchkNm5Flag, def.mblnchkNm6Flag}
            Dim xs() As Integer = {0, def.mintchkNm1_X, def.mintchkNm2_X, def.mintchkNm3_X, def.mintchkNm4_X, def.mintchkNm5_X, def.mintchkNm6_X}
            Dim ys() As Integer = {0, def.mintchkNm1_Y, def.mintchkNm2_Y, def.mintchkNm3_Y, def.mintchkNm4_Y, def.mintchkNm5_Y, def.mintchkNm6_Y}
            Dim names() As String = {"", def.mstrchkNm1, def.mstrchkNm2, def.mstrchkNm3, def.mstrchkNm4, def.mstrchkNm5, def.mstrchkNm6}
            Dim checks() As Boolean = {False, def.mblnchkNm1_Chk, def.mblnchkNm2_Chk, def.mblnchkNm3_Chk, def.mblnchkNm4_Chk, def.mblnchkNm5_Chk, def.mblnchkNm6_Chk}
            For j As Integer = 1 To 6
                Dim ctl As Control = gbx.Controls(j - 1)
                ctl.Text = Trim(names(j))
                ctl.Location = New Point(xs(j), ys(j))
                ctl.Visible = flags(j)
                If TypeOf ctl Is RadioButton Then
                    CType(ctl, RadioButton).Checked = checks(j)
                Else
                    CType(ctl, CheckBox).Checked = checks(j)
                End If
            Next
        End Sub

        Private Sub Rbn_CheckedChanged(sender As Object, e As EventArgs)
            Dim rbn As RadioButton = CType(sender, RadioButton)
            If Not rbn.Checked Then Exit Sub
            Dim intChoice As Integer = CInt(rbn.Tag)
            Select Case CInt(rbn.Parent.Tag)
                Case 1 : RaiseEvent Frmプリント範囲_Rbn1Chg(intChoice)
                Case 2 : RaiseEvent Frmプリント範囲_Rbn2Chg(intChoice)
                Case 3 : RaiseEvent Frmプリント範囲_Rbn3Chg(intChoice)
            End Select
        End Sub

        Private Sub Chk_CheckedChanged(sender As Object, e As EventArgs)
            Dim chk As CheckBox = CType(sender, CheckBox)
            Dim intChoice As Integer = CInt(chk.Tag)
            Select Case CInt(chk.Parent.Tag)
                Case 4 : RaiseEvent Frmプリント範囲_Chk1Chg(intChoice)
                Case 5 : RaiseEvent Frmプリント範囲_Chk2chg(intChoice)
            End Select
        End Sub

        ''' <summary>Applies Fkey to the key panel.</summary>
        Public Sub subFkey_Function()
            For i As Integer = 1 To 24
                CntFP.mcntFPintF_FUNC(i) = Fkey(i)
            Next
            CntFP.cntsubFP_Disp(1)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode >= Keys.F1 AndAlso e.KeyCode <= Keys.F12 Then
                e.Handled = True
                ' The field being typed in is checked before the key acts.
                For Each item As 項目Ctl In mItems.Values
                    If ActiveControl Is item.txtFrom OrElse ActiveControl Is item.txtTo Then sub項目Check(item)
                Next
                CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1 + If(e.Shift, 12, 0))
            ElseIf e.KeyCode = Keys.Enter AndAlso TypeOf ActiveControl Is NnsTextBox.NnsTextBox Then
                e.SuppressKeyPress = True
                sub次項目(CType(ActiveControl, TextBox))
            End If
        End Sub

        ''' <summary>Enter: the next shown field by TabIndex, read-only ones included.</summary>
        Private Sub sub次項目(txt As TextBox)
            Dim fields As New List(Of TextBox)
            For Each item As 項目Ctl In mItems.Values
                For Each t As TextBox In New TextBox() {item.txtFrom, item.txtTo}
                    If t IsNot Nothing AndAlso t.Visible AndAlso t.Enabled Then fields.Add(t)
                Next
            Next
            fields.Sort(Function(a, b) a.TabIndex.CompareTo(b.TabIndex))
            fields((fields.IndexOf(txt) + 1) Mod fields.Count).Focus()
        End Sub

        Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
            Select Case e
                Case 3
                    sub中止()
                Case 13
                    sub担当者変更()
            End Select
            RaiseEvent Frmプリント範囲_Out(e)
        End Sub

        ''' <summary>F3: the fields and choices back to their first values and no error.</summary>
        Private Sub sub中止()
            For Each kv As KeyValuePair(Of TextBox, String) In mFirstText
                kv.Key.Text = kv.Value
            Next
            For Each kv As KeyValuePair(Of ButtonBase, Boolean) In mFirstCheck
                If TypeOf kv.Key Is CheckBox Then
                    CType(kv.Key, CheckBox).Checked = kv.Value
                ElseIf kv.Value Then
                    CType(kv.Key, RadioButton).Checked = True
                End If
            Next
            For Each item As 項目Ctl In mItems.Values
                item.blnErr = False
                sub名称表示(item)
            Next
            mblnERR_On = False
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
            RaiseEvent Frmプリント範囲_Disp_New_Go()
        End Sub

        ''' <summary>Shift+F1: a new staff code, checked in the staff master.</summary>
        Private Sub sub担当者変更()
            Dim strCd As String = InputBox("担当者コードを入力してください。", "担当者", Format(glngIni担当者, "00000"))
            If strCd = "" Then Exit Sub
            Dim lngCd As Long
            If Long.TryParse(strCd, lngCd) AndAlso Fnc名称検索("tanto", lngCd) IsNot Nothing Then
                glngIni担当者 = lngCd
                CntHP.mcntHP_NAME(8) = Format(lngCd, "00000")
                CntHP.mcntHP_Disp()
            Else
                MsgBox("担当者 " & strCd & " は登録されていません。")
            End If
        End Sub

        Private Sub sub項目Leave(item As 項目Ctl)
            If Not mblnChk_Cancel Then sub項目Check(item)
            RaiseEvent Frmプリント範囲_Lost(item.intNo)
        End Sub

        ''' <summary>Looks up the item's names and checks it; mblnERR_On tells whether any item is wrong.</summary>
        Private Sub sub項目Check(item As 項目Ctl)
            sub名称表示(item)
            item.blnErr = Not Fnc項目Check(item)
            mblnERR_On = False
            For Each it As 項目Ctl In mItems.Values
                mblnERR_On = mblnERR_On OrElse it.blnErr
            Next
            CntFP.mcntFPstrMsg = If(item.blnErr, Trim(gudt項目Data(item.intNo).mstrMemo1), If(mblnERR_On, CntFP.mcntFPstrMsg, ""))
            CntFP.cntsubFP_Disp(5)
            RaiseEvent Frmプリント範囲_TxtIn(item.intNo)
        End Sub

        Private Sub sub名称表示(item As 項目Ctl)
            If item.lblNmFrom IsNot Nothing Then item.lblNmFrom.Text = Fnc名称取得(item, item.txtFrom.Text)
            If item.lblNmTo IsNot Nothing Then item.lblNmTo.Text = Fnc名称取得(item, item.txtTo.Text)
        End Sub

        ''' <summary>A code within InitFrom-InitTo and From not above To; 基準年月 a yyyy/MM month.</summary>
        Private Function Fnc項目Check(item As 項目Ctl) As Boolean
            Dim def As 項目 = gudt項目Data(item.intNo)
            Select Case item.intNo
                Case 2
                    Dim dtm As Date
                    Return item.txtFrom.Text.Length = 7 AndAlso
                        Date.TryParseExact(item.txtFrom.Text & "/01", "yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtm)
                Case 3, 20
                    Return True
            End Select
            Dim lngFrom, lngTo As Long
            If Not Long.TryParse(item.txtFrom.Text, lngFrom) OrElse lngFrom < def.mlngInitFrom OrElse lngFrom > def.mlngInitTo Then Return False
            If item.txtTo Is Nothing OrElse Not item.txtTo.Visible Then Return True
            Return Long.TryParse(item.txtTo.Text, lngTo) AndAlso lngTo >= def.mlngInitFrom AndAlso lngTo <= def.mlngInitTo AndAlso lngFrom <= lngTo
        End Function

        Private Function Fnc名称取得(item As 項目Ctl, strCd As String) As String
            Dim lngCd As Long
            If item.strTable = "" OrElse Not Long.TryParse(strCd, lngCd) OrElse mcnnMate Is Nothing Then Return ""
            Return If(Fnc名称検索(item.strTable, lngCd), "")
        End Function

        ''' <summary>The master's name of a code, Nothing when the code isn't there.</summary>
        Private Function Fnc名称検索(strTable As String, lngCd As Long) As String
            Using cmd As New NpgsqlCommand("SELECT nm FROM " & strTable & " WHERE kaisya = @k AND cd = @c" &
                                           If(strTable = "syohn", " AND tenpo BETWEEN @s AND @e ORDER BY tenpo", "") & " LIMIT 1", mcnnMate)
                sub店舗条件(cmd)
                cmd.Parameters.AddWithValue("c", lngCd)
                Return CType(cmd.ExecuteScalar(), String)
            End Using
        End Function

        Private Sub sub店舗条件(cmd As NpgsqlCommand)
            cmd.Parameters.AddWithValue("k", gobjCommDB.Xml初期設定.Xml会社)
            cmd.Parameters.AddWithValue("s", CInt(Val(txt店舗From.Text)))
            cmd.Parameters.AddWithValue("e", CInt(Val(If(txt店舗To.Visible, txt店舗To.Text, txt店舗From.Text))))
        End Sub

        ''' <summary>The drop-down lists the master's codes and names.</summary>
        Private Sub sub一覧作成(item As 項目Ctl)
            item.cbo.Items.Clear()
            If item.strTable = "" Then Exit Sub
            Using cmd As New NpgsqlCommand("SELECT DISTINCT cd, nm FROM " & item.strTable & " WHERE kaisya = @k" &
                                           If(item.strTable = "syohn", " AND tenpo BETWEEN @s AND @e", "") & " ORDER BY cd", mcnnMate)
                sub店舗条件(cmd)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        item.cbo.Items.Add(dr(0).ToString() & " " & dr.GetString(1))
                    End While
                End Using
            End Using
        End Sub

    End Class

End Namespace
