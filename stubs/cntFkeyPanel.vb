' Stand-in for the company function-key panel library (cntFkeyPanel / cntFkeyPanel86), which can't be had.
' Keys 1-12 are F1-F12 and 13-24 Shift+F1-F12; mcntFPintF_FUNC(0) switches the whole panel.
' cntsubFP_Disp(1) draws the keys, (5) shows mcntFPstrMsg, (6) the progress bar mcntFPintPbar(0) max / (1) value.
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public Event cntFkey_Down(ByVal e As Integer)

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""
        Public mcntFPintPbar(1) As Integer

        Private ReadOnly mbtnKey(24) As Button
        Private ReadOnly mlblMsg As New Label
        Private ReadOnly mPbar As New ProgressBar

        Public Sub New()
            SuspendLayout()
            BackColor = Color.Gainsboro
            mlblMsg.ForeColor = Color.Red
            mlblMsg.AutoSize = False
            Controls.Add(mlblMsg)
            mPbar.Visible = False
            Controls.Add(mPbar)
            For i As Integer = 1 To 24
                mbtnKey(i) = New Button With {.Tag = i, .TabStop = False, .Visible = False}
                AddHandler mbtnKey(i).Click, AddressOf Key_Click
                Controls.Add(mbtnKey(i))
            Next
            mcntFP_Init()
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim w As Integer = (Width - 8) \ 12
            Dim h As Integer = Math.Min((Height - 24) \ 2, 29)
            For i As Integer = 1 To 24
                ' F1-F12 on the upper row, the Shift keys on the lower one.
                mbtnKey(i).SetBounds(4 + ((i - 1) Mod 12) * w, If(i > 12, 22 + h, 22), w - 2, h - 2)
            Next
            mlblMsg.SetBounds(4, 2, Width \ 2, 18)
            mPbar.SetBounds(Width \ 2 + 8, 2, Width \ 2 - 16, 16)
        End Sub

        Public Sub mcntFP_Init()
            For i As Integer = 0 To 24
                mcntFPintF_FUNC(i) = False
                mcntFPstrL_NAME(i) = ""
                mcntFPstrB_NAME(i) = ""
                mcntFPcolBColor(i) = SystemColors.Control
                mcntFPcolFColor(i) = SystemColors.ControlText
            Next
            mcntFPstrMsg = ""
            mcntFPintPbar(0) = 0
            mcntFPintPbar(1) = 0
        End Sub

        Public Sub cntsubFP_Disp(ByVal intType As Integer)
            Select Case intType
                Case 1
                    For i As Integer = 1 To 24
                        With mbtnKey(i)
                            .Text = Trim(mcntFPstrL_NAME(i)) & " " & mcntFPstrB_NAME(i)
                            .Visible = mcntFPstrB_NAME(i) <> ""
                            .Enabled = mcntFPintF_FUNC(0) AndAlso mcntFPintF_FUNC(i)
                            .BackColor = mcntFPcolBColor(i)
                            .ForeColor = mcntFPcolFColor(i)
                        End With
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    mPbar.Maximum = Math.Max(mcntFPintPbar(0), 1)
                    mPbar.Value = Math.Min(Math.Max(mcntFPintPbar(1), 0), mPbar.Maximum)
                    mPbar.Visible = mcntFPintPbar(1) > 0
            End Select
            Refresh()
        End Sub

        ''' <summary>Raises cntFkey_Down(n) when key n is on.</summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If intKey >= 1 AndAlso intKey <= 24 AndAlso mcntFPintF_FUNC(0) AndAlso mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub

        Private Sub Key_Click(sender As Object, e As EventArgs)
            cntFkey_Down_Chk(CInt(CType(sender, Button).Tag))
        End Sub

    End Class

End Namespace

Namespace cntFkeyPanel86

    ''' <summary>The same key panel for the 800-pixel screens.</summary>
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class

End Namespace
