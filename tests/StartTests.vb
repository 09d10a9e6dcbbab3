Imports System.IO

''' <summary>Start and end of the program.</summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub Start_ShowsRangeScreenFromWrittenDefinition_F1Ends()
        ' Deleting the definition file first makes the program write a fresh one, which the
        ' File.Exists assertion below then checks.
        File.Delete(ProgramRunner.DefinitionFile)
        Dim settingsFile As String = Path.Combine(ProgramRunner.AppDir, "INI", "初期設定.xml")
        Dim runner As New ProgramRunner
        runner.Then_(Function() gFrmプリント範囲.Visible).Do_(
            Sub()
                Assert.Equal(1, gintIni会社)
                Assert.Equal(ConnectionState.Open, mcnnMate.State)
                Assert.True(File.Exists(ProgramRunner.DefinitionFile))
                With gFrmプリント範囲
                    Assert.Equal("店舗コード*:", .lbl店舗.Text)
                    ' The From box for the store code is expected at x 350, y 100.
                    Assert.Equal(New Point(350, 100), .txt店舗From.Location)
                    Assert.True(.txt店舗To.Visible)
                    Assert.True(.txt年月日From.Visible)
                    Assert.True(.rbn3_2.Checked)
                    Assert.False(.txt商品From.Visible)
                    Assert.StartsWith("月間売上表Ａ", .CntHP.mcntHP_NAME(0))
                End With
                ' The module-level value is set to 0 and the form's own field to 2, so the 00002
                ' found in the settings file afterwards can only come from the form's value,
                ' zero-padded to five digits.
                glngIni担当者 = 0
                gFrmプリント範囲.glngIni担当者 = 2
            End Sub).Key(1)
        runner.Run()
        Assert.Contains("<Xml担当者>00002</Xml担当者>", File.ReadAllText(settingsFile))
    End Sub

    <Fact>
    Public Sub Start_CorruptDefinition_ShowsMessage90AndCloses()
        ' An unclosed element makes the definition unreadable.
        File.WriteAllText(ProgramRunner.DefinitionFile, "<XmlData><broken")
        Try
            Dim runner As New ProgramRunner
            runner.Run()
            ' Exactly one message is expected, and the range form must never have been created.
            Assert.Equal({"画面定義ファイルが読み込めません。"}, runner.Messages)
            Assert.Null(gFrmプリント範囲)
        Finally
            ' The broken file is removed even when an assertion fails, so later tests in the
            ' Program collection start without it.
            File.Delete(ProgramRunner.DefinitionFile)
        End Try
    End Sub

End Class
