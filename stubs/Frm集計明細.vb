' Stand-in for the company aggregation-form library (Frm集計明細), which can't be had.
' Each ShowDialog runs one query on the sales history (urtzm) from the parameters set by the
' caller, puts the rows grouped by date into gudtOutTable_1 and closes itself.
Imports System.Collections.Generic

Namespace Frm集計明細

    Public Class mFrm集計明細
        Inherits Form

        Public Structure ヒント
            Dim strHinto As String
        End Structure

        Public Structure 基本
            Dim blnWhereFlag As Boolean
            Dim lngFrom As Long
            Dim lngTo As Long
            Dim intGroup As Integer
        End Structure

        Public Structure 取得
            Dim blnGetFlag As Boolean
        End Structure

        Public gcnnMate As NpgsqlConnection
        Public gintDataTableNo As Integer
        Public gintBaraType As Integer
        Public gblnFrmDisp As Boolean
        Public gintTanaDate As Integer
        Public gParaヒント(99) As ヒント
        Public gPara基本(99) As 基本
        Public gPara取得(99) As 取得
        Public gPara明細(99) As 取得
        Public gudtOutTable_1 As New DataTable
        Public gblnCancel As Boolean

        ''' <summary>gPara基本 number → the sales-history column it narrows.</summary>
        Private Shared ReadOnly mWhereColumns As New Dictionary(Of Integer, String) From {
            {1, "ymd"}, {3, "tenpo"}, {6, "bumon"}, {8, "maker"}, {10, "syohn"}}

        Public Sub New()
            Text = "集計中"
            ShowInTaskbar = False
            ClientSize = New Size(240, 40)
        End Sub

        Public Sub subPara_new()
            ReDim gParaヒント(99)
            ReDim gPara基本(99)
            ReDim gPara取得(99)
            ReDim gPara明細(99)
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible Then Exit Sub
            sub集計()
            ' Ending the dialog by its result: under a window manager Mono ignores a Close that
            ' comes right after a dialog opened from another dialog is shown.
            BeginInvoke(New MethodInvoker(Sub() DialogResult = DialogResult.OK))
        End Sub

        Private Sub sub集計()
            Dim strSql As String = "SELECT" & gParaヒント(4).strHinto & " ymd AS ""GDATE"""
            If gPara取得(51).blnGetFlag Then
                ' Quantity and amount are summed only when gPara明細(4) and (7) ask for them; else 0.
                strSql &= ", " & If(gPara明細(4).blnGetFlag, "SUM(kosu)", "0") & " AS ""URIALL_KOSU"", " &
                    If(gPara明細(7).blnGetFlag, "SUM(urkei)", "0") & " AS ""URIALL_URKEI"", SUM(sori) AS ""URIALL_SORI"""
            End If
            If gPara取得(39).blnGetFlag Then strSql &= ", SUM(kyaku) AS ""KYAKU_KSUU"""
            strSql &= " FROM urtzm WHERE TRUE"
            Using cmd As New NpgsqlCommand With {.Connection = gcnnMate}
                For Each kv As KeyValuePair(Of Integer, String) In mWhereColumns
                    If gPara基本(kv.Key).blnWhereFlag Then
                        strSql &= " AND " & kv.Value & " BETWEEN @f" & kv.Key & " AND @t" & kv.Key
                        cmd.Parameters.AddWithValue("f" & kv.Key, gPara基本(kv.Key).lngFrom)
                        cmd.Parameters.AddWithValue("t" & kv.Key, gPara基本(kv.Key).lngTo)
                    End If
                Next
                cmd.CommandText = strSql & " GROUP BY ymd ORDER BY ymd"
                Try
                    Dim dtb As New DataTable
                    Using da As New NpgsqlDataAdapter(cmd)
                        da.Fill(dtb)
                    End Using
                    gudtOutTable_1 = dtb
                    gblnCancel = False
                Catch ex As NpgsqlException
                    gblnCancel = True
                End Try
            End Using
        End Sub

    End Class

End Namespace
