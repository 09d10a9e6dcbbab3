Imports Npgsql

''' <summary>Runs SQL on the program's database (the connection named in its settings file).</summary>
Public Module TestDb

    Public Sub Exec(ByVal sql As String, ParamArray values() As Object)
        Dim settings As New Xml.XmlDocument
        settings.Load(IO.Path.Combine(ProgramRunner.AppDir, "INI", "初期設定.xml"))
        ' The connection string is the text of the first Xmlオラクル element in the settings file.
        Using cnn As New NpgsqlConnection(settings.SelectSingleNode("//Xmlオラクル").InnerText)
            cnn.Open()
            Using cmd As New NpgsqlCommand(sql, cnn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                ' The affected-row count is discarded.
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Module
