''' <summary>Shift+F5 設定: the password, then the settings screen.</summary>
<Collection("Program")>
Public Class SettingsTests

    ''' <summary>
    ''' Returns the first open form of type T that is visible, or Nothing when none is shown, so a
    ''' step can test whether a screen is up without holding a reference to it.
    ''' </summary>
    Private Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Types the password into the dialog and presses Enter.</summary>
    Private Shared Sub EnterPassword(text As String)
        ' Single throws unless the password dialog holds exactly one TextBox, so adding a second
        ' text box would break every caller.
        gobjPassWord.Controls.OfType(Of TextBox).Single().Text = text
        ProgramRunner.PressKey(gobjPassWord, Keys.Enter)
    End Sub

    <Fact>
    Public Sub ShiftF5_WrongPasswordClosesWithMessage_RightOneOpensUntilF1()
        Dim runner As New ProgramRunner
        runner.Then_(Function() gFrmプリント範囲.Visible).Key(17)
        ' The password 1234 is expected to be refused, so the message check that follows expects
        ' the wrong-password text.
        runner.Then_(Function() gobjPassWord.Visible).Do_(Sub() EnterPassword("1234"))
        runner.Message(Sub(text) Assert.Equal("パスワードが違います。処理を終了します。", text))
        ' After the refusal the settings form must not be open, and the same key is then sent
        ' again to retry.
        runner.Then_(Function() OpenForm(Of FrmH2182MT_設定)() Is Nothing).Key(17)
        runner.Then_(Function() gobjPassWord.Visible).Do_(Sub() EnterPassword("9999"))
        runner.Then_(Function() Not gobjPassWord.Visible AndAlso OpenForm(Of FrmH2182MT_設定)() IsNot Nothing).Do_(
            Sub()
                Dim frm As FrmH2182MT_設定 = OpenForm(Of FrmH2182MT_設定)()
                Assert.Equal("月間売上ｶﾚﾝﾀﾞｰ表 設定", frm.CntHP.mcntHP_NAME(0))
                frm.CntFP.cntFkey_Down_Chk(1)
            End Sub)
        ' The settings form must be gone before key 1 is sent to end the program.
        runner.Then_(Function() OpenForm(Of FrmH2182MT_設定)() Is Nothing).Key(1)
        runner.Run()
        ' Only the wrong-password message may appear across the whole run.
        Assert.Single(runner.Messages)
    End Sub

End Class
