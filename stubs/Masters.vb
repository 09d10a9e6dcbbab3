' Stand-ins for the company master-class libraries (clsTENPO, clsDBNRI, clsBUNRI, clsBUMON,
' clsTANTO, clsSIIRE, clsMAKER, clsSYOHN, clsKMF, clsCLASS, clsEIGYO, clsREGMF, clsSYSTM),
' which can't be had. Each holds the connection and settings object; the members H2182MT
' calls read the masters in the database.
Namespace clsTENPO
    Public Class mclsTENPO
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsDBNRI
    Public Class mclsDBNRI
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsBUNRI
    Public Class mclsBUNRI
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsBUMON
    Public Class mclsBUMON
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsTANTO
    Public Class mclsTANTO
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsSIIRE
    Public Class mclsSIIRE
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsMAKER
    Public Class mclsMAKER
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsKMF
    Public Class mclsKMF
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsCLASS
    Public Class mclsCLASS
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsREGMF
    Public Class mclsREGMF
        Inherits clsCommDB.mclsMaster
    End Class
End Namespace

Namespace clsSYOHN
    Public Class mclsSYOHN
        Inherits clsCommDB.mclsMaster

        Public mintKaisya As Integer
        Public mlngCd As Long
        Public mintTenpo_S As Integer
        Public mintTenpo_E As Integer
        Public mstrSyohn_Name As String = ""

        ''' <summary>mstrSyohn_Name = the product's name in the first store from mintTenpo_S to mintTenpo_E that has it.</summary>
        Public Function FncSyohn_Check_Tenpo() As Boolean
            Using cmd As New NpgsqlCommand("SELECT nm FROM syohn WHERE kaisya = @k AND cd = @c AND tenpo BETWEEN @s AND @e ORDER BY tenpo LIMIT 1", mcnnMate)
                cmd.Parameters.AddWithValue("k", mintKaisya)
                cmd.Parameters.AddWithValue("c", mlngCd)
                cmd.Parameters.AddWithValue("s", mintTenpo_S)
                cmd.Parameters.AddWithValue("e", mintTenpo_E)
                Dim obj As Object = cmd.ExecuteScalar()
                mstrSyohn_Name = If(obj Is Nothing, "", CStr(obj))
                Return obj IsNot Nothing
            End Using
        End Function
    End Class
End Namespace

Namespace clsEIGYO
    Public Class mclsEIGYO
        Inherits clsCommDB.mclsMaster

        Public mintKAISYA As Integer
        Public mintTENPO As Integer
        Public mintYMD As Integer

        ''' <summary>The store's weather on mintYMD from the business-day table; "" when none.</summary>
        Public Function Fnc日付から天気名称を取得() As String
            Using cmd As New NpgsqlCommand("SELECT tenki FROM eigyo WHERE kaisya = @k AND tenpo = @t AND ymd = @d", mcnnMate)
                cmd.Parameters.AddWithValue("k", mintKAISYA)
                cmd.Parameters.AddWithValue("t", mintTENPO)
                cmd.Parameters.AddWithValue("d", mintYMD)
                Dim obj As Object = cmd.ExecuteScalar()
                Return If(obj Is Nothing, "", CStr(obj))
            End Using
        End Function
    End Class
End Namespace

Namespace clsSYSTM
    Public Class mclsSYSTM
        Inherits clsCommDB.mclsMaster

        Public Structure SYSTM
            Dim mintKAISYA As Integer
            ''' <summary>Fiscal start month (期首).</summary>
            Dim mintHAJIME As Integer
            ''' <summary>Closing day (締日); 99 = month end.</summary>
            Dim mintSIME As Integer
        End Structure

        Public mudtSYSTM(0) As SYSTM

        Public Sub subシステム_Clear_All()
            ReDim mudtSYSTM(0)
        End Sub

        ''' <summary>Reads the row of company mudtSYSTM(0).mintKAISYA; False when there is none.</summary>
        Public Function fncシステム_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT hajime, sime FROM systm WHERE kaisya = @k", mcnnMate)
                cmd.Parameters.AddWithValue("k", mudtSYSTM(0).mintKAISYA)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Return False
                    mudtSYSTM(0).mintHAJIME = dr.GetInt32(0)
                    mudtSYSTM(0).mintSIME = dr.GetInt32(1)
                    Return True
                End Using
            End Using
        End Function
    End Class
End Namespace
