' Stand-in for the company product-search form library (frmSYOHN_get), which can't be had.
' Lists the company's products within the stores (In検索項目(1)) and department (In検索項目(2))
' handed in, narrowed as the user types part of a name or code. Enter or a double-click chooses
' (blnOutFLAG True, lngOutJAN the code); F1 or Esc closes without a choice.
Imports System.Collections.Generic

Namespace frmSYOHN_get

    Public Class mFrmSYOHN_Get
        Inherits Form

        Public Structure 検索項目
            Dim gintSet As Integer
            Dim mlngInitFrom As Long
            Dim mlngInitTo As Long
        End Structure

        Public CommDB As clsCommDB.mclsCommDB
        Public intInkaisya As Integer
        Public intInTENPO As Integer
        Public In検索項目() As 検索項目
        Public blnOutFLAG As Boolean
        Public lngOutJAN As Long

        Private ReadOnly mtxtFind As New TextBox
        Private ReadOnly mlstSyohn As New ListBox
        Private ReadOnly mAll As New List(Of String)

        Public Sub New()
            Text = "商品検索"
            StartPosition = FormStartPosition.CenterScreen
            KeyPreview = True
            ClientSize = New Size(480, 400)
            Controls.Add(New Label With {.Text = "商品名・コード:", .AutoSize = True, .Location = New Point(8, 11)})
            mtxtFind.SetBounds(110, 8, 362, 22)
            mlstSyohn.SetBounds(8, 38, 464, 354)
            Controls.Add(mtxtFind)
            Controls.Add(mlstSyohn)
            AddHandler mtxtFind.TextChanged, Sub() sub一覧表示()
            AddHandler mlstSyohn.DoubleClick, Sub() sub選択()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            blnOutFLAG = False
            mAll.Clear()
            Dim strSql As String = "SELECT DISTINCT cd, nm FROM syohn WHERE kaisya = @k AND tenpo BETWEEN @s AND @e"
            Using cmd As New NpgsqlCommand With {.Connection = CommDB.mcnnMate}
                cmd.Parameters.AddWithValue("k", intInkaisya)
                cmd.Parameters.AddWithValue("s", In検索項目(1).mlngInitFrom)
                cmd.Parameters.AddWithValue("e", In検索項目(1).mlngInitTo)
                If In検索項目(2).gintSet = 1 Then
                    strSql &= " AND bumon BETWEEN @bf AND @bt"
                    cmd.Parameters.AddWithValue("bf", In検索項目(2).mlngInitFrom)
                    cmd.Parameters.AddWithValue("bt", In検索項目(2).mlngInitTo)
                End If
                cmd.CommandText = strSql & " ORDER BY cd"
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        mAll.Add(dr(0).ToString() & "  " & dr.GetString(1))
                    End While
                End Using
            End Using
            sub一覧表示()
            ActiveControl = mtxtFind
        End Sub

        Private Sub sub一覧表示()
            mlstSyohn.Items.Clear()
            For Each strLine As String In mAll
                If strLine.IndexOf(mtxtFind.Text, StringComparison.OrdinalIgnoreCase) >= 0 Then mlstSyohn.Items.Add(strLine)
            Next
            If mlstSyohn.Items.Count > 0 Then mlstSyohn.SelectedIndex = 0
        End Sub

        Private Sub sub選択()
            If mlstSyohn.SelectedItem Is Nothing Then Exit Sub
            lngOutJAN = CLng(Split(CStr(mlstSyohn.SelectedItem), " ")(0))
            blnOutFLAG = True
            Close()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    sub選択()
                Case Keys.F1, Keys.Escape
                    Close()
            End Select
        End Sub

    End Class

End Namespace
