' Stand-in for the company settings/DB library (clsCommDB), which can't be had.
' Reads and writes the program's settings file (INI\初期設定.xml beside the exe), opens the
' PostgreSQL connection named there, reads the system date and messages from the database,
' writes the log and asks for output file names.
Imports System.IO
Imports System.Xml.Serialization

Namespace clsCommDB

    Public Class mclsCommDB

        ''' <summary>The settings file's fields, as the program reads them at start.</summary>
        Public Structure 初期設定
            Dim Xml会社 As Integer
            Dim Xml店舗 As Integer
            Dim Xml名称 As String
            Dim Xml端末 As Integer
            Dim Xml端末名称 As String
            Dim Xml担当者 As String
            Dim Xml複数起動 As Integer
            ''' <summary>The database connection string.</summary>
            Dim Xmlオラクル As String
            Dim XmlCSV_READ_PATH As String
            Dim XmlCSV_READ_PATHLast As String
            Dim XmlCSV_READ_Last As Integer
            Dim XmlCSV_WRITE_PATH As String
            Dim XmlCSV_WRITE_PATHLast As String
            Dim XmlCSV_WRITE_Last As Integer
            Dim XmlEXCEL_PATH As String
            Dim XmlPDF_PATH As String
            Dim XmlLOG_PATH As String
            Dim XmlLOG As String
            Dim Xml端末Level As Integer
            Dim Xml担当Level As String
            Dim XmlメンテMode As Integer
            Dim Xml実行チェック As Boolean
            Dim XmlSuperPassWord As Integer
            Dim XmlPrintNo As Integer
            Dim Xml検索 As Integer
            Dim Xml処理店舗 As Integer
            Dim Xmlプリンター As String
            Dim Xml週開始曜日 As Integer
        End Structure

        Public mstrPATH As String = ""
        Public Xml初期設定 As 初期設定
        Public mcnnMate As New NpgsqlConnection
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        ''' <summary>0: common folders beside the exe; 1: per-user folder mstrSYSTEM_DIR.</summary>
        Public gintSYS_TYPE As Integer = 0
        Public mstrSYSTEM_DIR As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Public gstrUSER_ID As String = Environment.UserName
        Public mstrMsg_1 As String = ""

        Private ReadOnly mSerializer As New XmlSerializer(GetType(初期設定))

        Private Function Fnc設定File() As String
            Return Path.Combine(mstrPATH, "INI", "初期設定.xml")
        End Function

        ''' <summary>Reads the settings file into Xml初期設定; False when it can't be read.</summary>
        Public Function pfc共通開始(ByVal objForm As Object) As Boolean
            Try
                Using sr As New StreamReader(Fnc設定File())
                    Xml初期設定 = CType(mSerializer.Deserialize(sr), 初期設定)
                End Using
                Return True
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is InvalidOperationException
                Return False
            End Try
        End Function

        ''' <summary>Writes Xml初期設定 back to the settings file.</summary>
        Public Sub psb共通終了()
            Using sw As New StreamWriter(Fnc設定File(), False)
                mSerializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception When TypeOf ex Is NpgsqlException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is System.Net.Sockets.SocketException
                Return False
            End Try
        End Function

        Public Sub pfcGetSysdate()
            Using cmd As New NpgsqlCommand("SELECT to_char(now(), 'YYYYMMDD')::int, to_char(now(), 'HH24MISS')::int", mcnnMate)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    dr.Read()
                    mintSYSDATE = dr.GetInt32(0)
                    mintSYSDATE_Time = dr.GetInt32(1)
                End Using
            End Using
        End Sub

        ''' <summary>mstrMsg_1 = the first message numbered from intFrom to intTo; False when there is none.</summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Using cmd As New NpgsqlCommand("SELECT msg_text FROM msg WHERE msg_no BETWEEN @f AND @t ORDER BY msg_no LIMIT 1", mcnnMate)
                cmd.Parameters.AddWithValue("f", intFrom)
                cmd.Parameters.AddWithValue("t", intTo)
                Dim obj As Object = cmd.ExecuteScalar()
                If obj Is Nothing Then Return False
                mstrMsg_1 = CStr(obj)
                Return True
            End Using
        End Function

        ''' <summary>Appends a dated line to the log file XmlLOG under XmlLOG_PATH.</summary>
        Public Sub psbログ出力(ByVal strText As String)
            Dim strDir As String = Path.Combine(mstrPATH, Xml初期設定.XmlLOG_PATH)
            Directory.CreateDirectory(strDir)
            File.AppendAllText(Path.Combine(strDir, Xml初期設定.XmlLOG),
                               Format(Now, "yyyy/MM/dd HH:mm:ss") & "," & strText & Environment.NewLine)
        End Sub

        Public mstrCSV_Write_Title As String = ""
        Public mstrCSV_Write_Path As String = ""
        Public mstrCSV_Write_Name As String = ""
        Public mstrCSV_Write_Filter As String = ""
        Public mstrCSV_Write_Filter_Chk As String = ""
        Public mstrCSV_Write_File_Name As String = ""
        ''' <summary>0 chosen, 1 cancelled, 2 the file exists and can't be written.</summary>
        Public mintCSV_Write_Status As Integer

        ''' <summary>Asks for an output file name with a save-file dialog; True when one was chosen.</summary>
        Public Function pfcCSV_Write_Main() As Boolean
            mstrCSV_Write_File_Name = ""
            Using dlg As New SaveFileDialog With {.Title = mstrCSV_Write_Title, .InitialDirectory = mstrCSV_Write_Path,
                                                  .FileName = mstrCSV_Write_Name, .Filter = mstrCSV_Write_Filter, .OverwritePrompt = False}
                If dlg.ShowDialog() <> DialogResult.OK Then
                    mintCSV_Write_Status = 1
                    Return False
                End If
                mstrCSV_Write_File_Name = dlg.FileName
            End Using
            If Not mstrCSV_Write_File_Name.EndsWith(mstrCSV_Write_Filter_Chk, StringComparison.OrdinalIgnoreCase) Then
                mstrCSV_Write_File_Name &= mstrCSV_Write_Filter_Chk
            End If
            mintCSV_Write_Status = 0
            If File.Exists(mstrCSV_Write_File_Name) Then
                Try
                    Using fs As New FileStream(mstrCSV_Write_File_Name, FileMode.Open, FileAccess.Write, FileShare.None)
                    End Using
                Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                    mintCSV_Write_Status = 2
                End Try
            End If
            Return mintCSV_Write_Status = 0
        End Function

    End Class

    ''' <summary>What every master class holds: the connection and the settings object.</summary>
    Public Class mclsMaster
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As mclsCommDB
    End Class

End Namespace
