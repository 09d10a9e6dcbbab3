' Stand-in for the company text-box library (NnsTextBox), which can't be had.
' A TextBox with the Nns* settings the designers set; NnsMaxByte limits the input in
' Shift_JIS bytes and NnsSelAll selects the whole text when the box is entered.
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            ALL_CHAR
        End Enum

        Public Enum USE_MODE
            USE_GENERAL
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer = 32767
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Private Shared ReadOnly mEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso
               mEnc.GetByteCount(Text.Remove(SelectionStart, SelectionLength) & e.KeyChar) > NnsMaxByte Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

    End Class

End Namespace
