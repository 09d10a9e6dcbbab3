' Settings screen for the monthly sales calendar. Once shown, it initializes the shared header
' (CntHP) and function-key panel (CntFP), enables F1, F3 and F12, then asks for a password and
' closes itself on a mismatch. KeyDown converts F1 to F12 into key numbers 1 to 12 and passes them
' to CntFP.cntFkey_Down_Chk. The cntFkey_Down event raised by CntFP is handled by
' CntFP_cntFkey_Down, where F1 closes the form.
Option Explicit On
Option Strict On

Public Class FrmH2182MT_設定

    ''' <summary>
    ''' Per-key enabled flags for keys 1 to 24, copied from CntFP after setup; index 0 is not filled
    ''' by that copy.
    ''' </summary>
    Private Fkey(24) As Boolean            'Fkey配列用

    '===================================================================================
    '   定数定義                                                                     
    '===================================================================================
    Const F終了 As Integer = 1              '終了キー
    Const F中止 As Integer = 3              '中止キー
    ''' <summary>
    ''' These constants equal the F-key number that KeyDown produces (F12 gives 12), so they index
    ''' the CntFP arrays and match the event argument directly.
    ''' </summary>
    Const F実行 As Integer = 12             '業務処理実行キー


    '===================================================================================
    '   機能      :フォーム初期設定                                                                          
    '   返り値    :なし                                                                      
    '   機能説明  :なし                                                                       
    '   備考      :                                                                          
    '===================================================================================
    Private Sub FrmH2182MT_設定_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        '*** public項目初期化 ***
        CntHP.mcntHP_Init()
        ' Both panels are reset before any of their properties are set; running the init
        ' afterwards would discard the settings below.
        CntFP.mcntFP_Init()

        '*** ヘッダー処理 ***
        CntHP.mcntHP_NAME(0) = "月間売上ｶﾚﾝﾀﾞｰ表 設定"    ' 画面名設定
        CntHP.mcntHP_Disp()                         ' ヘッダー表示

        '*** FKEY処理 ***
        'FKey1 =終了
        'FKey3 =中止
        CntFP.mcntFPintF_FUNC(0) = True
        ' Each enabled key gets its label, caption and colors at the array index equal to its key
        ' number.
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black
        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        'Fkeyの機能有無
        Dim I_J As Integer
        ' The copy runs after every key has been configured, so Fkey reflects the final enabled
        ' state.
        For I_J = 1 To 24
            Fkey(I_J) = CntFP.mcntFPintF_FUNC(I_J)
        Next I_J
        CntFP.cntsubFP_Disp(1)                          ' ファンクションキー表示

        ' Called last, so the password dialog appears over a form whose header and keys are
        ' already displayed.
        Call sub処理開始()
    End Sub
    '===================================================================================
    '   機能      :キー処理
    '   返り値    :なし
    '   機能説明  :DoKeydownから呼ばれる
    '   備考      :他のコントロールを利用している為key認識ができないのでkeydown処理から
    '             :xxxx_Downを呼ぶ
    '===================================================================================
    Private Sub FrmH2182MT_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F1 to F12 have consecutive Keys values, so subtracting Keys.F1 and adding 1 gives the
        ' key number: for example, F3 gives 3, which equals F中止.
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    '===================================================================================
    '   機能      :ファンクションキー制御                                                                     
    '   返り値    :なし                                                                      
    '   機能説明  :なし                                                                       
    '   備考      :なし                                                                     
    '===================================================================================
    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down
        ' F1 closes the form; the F3 and F12 cases return immediately, and any other number falls
        ' through without action.
        Select Case e
            Case F終了 'F1
                Me.Close()
                Return
            Case F中止 'F3
                Return
            Case F実行 'F12
                Return
        End Select
    End Sub


    '===================================================================================
    '   処理名    :サブルーチン名( sub処理開始 )->メイン処理                                                                          
    '   機能      :実行                                                                      
    '   返り値    :なし                                                                      
    '   機能説明  :パスワードを確認し、違う場合は画面を閉じる                                                                       
    '   備考      :なし                                                                    
    '===================================================================================
    Private Sub sub処理開始()
        ' ShowDialog is modal, so the comparison below runs only after the password dialog has
        ' closed and set mintPassWord.
        Call gobjPassWord.ShowDialog '月間データ作成の為パスワード要求
        '⇒パスワードチェック
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            ' On a mismatch the user is told, and the form closes from inside its own Shown
            ' handler; nothing else runs afterward.
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
        End If
    End Sub
End Class
