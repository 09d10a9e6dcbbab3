' Stand-in for the company common library (cls共通), which can't be had: the date-period
' class and the rounding class that H2182MT calls.
Namespace cls共通

    ''' <summary>
    ''' Month periods (年月度, yyyyMM) and their dates (yyyyMMdd). A closing day (締日) of 99 makes
    ''' the period the calendar month; otherwise the period of month M ends on the closing day of M
    ''' and starts the day after the closing day of M - 1.
    ''' </summary>
    Public Class mCls日付管理
        Public mint期首 As Integer
        Public mint締日 As Integer
        Public mintStart年月度 As Integer
        Public mintEnd年月度 As Integer
        Public mintStart月日付 As Integer
        Public mintEnd月日付 As Integer
        Public mintStartDate As Integer
        Public mintEndDate As Integer

        Private Function Fnc締日付(ByVal intYyyyMm As Integer) As Date
            Dim dtmFirst As New Date(intYyyyMm \ 100, intYyyyMm Mod 100, 1)
            Dim intLast As Integer = Date.DaysInMonth(dtmFirst.Year, dtmFirst.Month)
            If mint締日 >= 99 Then Return dtmFirst.AddDays(intLast - 1)
            Return dtmFirst.AddDays(Math.Min(mint締日, intLast) - 1)
        End Function

        Private Shared Function Fnc年月加算(ByVal intYyyyMm As Integer, ByVal intMonths As Integer) As Integer
            Dim dtm As Date = New Date(intYyyyMm \ 100, intYyyyMm Mod 100, 1).AddMonths(intMonths)
            Return dtm.Year * 100 + dtm.Month
        End Function

        Private Shared Function Fnc日付数値(ByVal dtm As Date) As Integer
            Return dtm.Year * 10000 + dtm.Month * 100 + dtm.Day
        End Function

        ''' <summary>mintStart年月度/mintEnd年月度 → mintStart月日付/mintEnd月日付.</summary>
        Public Function Fnc年月範囲取得() As Boolean
            Try
                mintStart月日付 = Fnc日付数値(Fnc締日付(Fnc年月加算(mintStart年月度, -1)).AddDays(1))
                mintEnd月日付 = Fnc日付数値(Fnc締日付(mintEnd年月度))
                Return True
            Catch ex As ArgumentException
                Return False
            End Try
        End Function

        ''' <summary>mintStartDate/mintEndDate → the 年月度 holding each date.</summary>
        Public Function Fnc日付範囲取得() As Boolean
            Try
                mintStart年月度 = Fnc年月度(mintStartDate)
                mintEnd年月度 = Fnc年月度(mintEndDate)
                Return True
            Catch ex As ArgumentException
                Return False
            End Try
        End Function

        Private Function Fnc年月度(ByVal intDate As Integer) As Integer
            Dim dtm As New Date(intDate \ 10000, (intDate \ 100) Mod 100, intDate Mod 100)
            Dim intYyyyMm As Integer = dtm.Year * 100 + dtm.Month
            If dtm > Fnc締日付(intYyyyMm) Then intYyyyMm = Fnc年月加算(intYyyyMm, 1)
            Return intYyyyMm
        End Function
    End Class

    ''' <summary>mintInType 1 rounds mdecInData half up to mintInKETA decimals into mdecOutData.</summary>
    Public Class mcls4Out5in
        Public mintInType As Integer
        Public mintInKETA As Integer
        Public mdecInData As Decimal
        Public mdecOutData As Decimal

        Public Sub sub4Out5In()
            If mintInType = 1 Then
                mdecOutData = Math.Round(mdecInData, mintInKETA, MidpointRounding.AwayFromZero)
            Else
                mdecOutData = mdecInData
            End If
        End Sub
    End Class

End Namespace
