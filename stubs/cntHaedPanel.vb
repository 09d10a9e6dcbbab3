' Stand-in for the company header-panel library (cntHaedPanel / cntHaedPanel86), which can't be had.
' mcntHP_NAME: 0 title, 1 program id, 2 version, 3-8 store/terminal/staff captions and values,
' 11 printer; mcntHP_Disp shows them.
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(11) As String
        Private ReadOnly mlblTitle As New Label
        Private ReadOnly mlblPgm As New Label
        Private ReadOnly mlblInfo As New Label
        Private ReadOnly mlblPrinter As New Label

        Public Sub New()
            SuspendLayout()
            BackColor = Color.Navy
            For Each lbl As Label In {mlblPgm, mlblTitle, mlblInfo, mlblPrinter}
                lbl.ForeColor = Color.White
                lbl.AutoSize = False
                Controls.Add(lbl)
            Next
            mlblTitle.Font = New Font(Font.FontFamily, 16, FontStyle.Bold)
            mlblTitle.TextAlign = ContentAlignment.MiddleCenter
            mlblPrinter.TextAlign = ContentAlignment.TopRight
            mcntHP_Init()
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim h As Integer = Height \ 4
            mlblPgm.SetBounds(4, 2, Width \ 3, h)
            mlblPrinter.SetBounds(Width * 2 \ 3 - 4, 2, Width \ 3, h)
            mlblTitle.SetBounds(0, h, Width, h * 2)
            mlblInfo.SetBounds(4, h * 3, Width - 8, h)
        End Sub

        Public Sub mcntHP_Init()
            For i As Integer = 0 To mcntHP_NAME.Length - 1
                mcntHP_NAME(i) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            mlblTitle.Text = mcntHP_NAME(0)
            mlblPgm.Text = mcntHP_NAME(1) & "  " & mcntHP_NAME(2)
            mlblInfo.Text = String.Join("  ", mcntHP_NAME, 3, 6)
            mlblPrinter.Text = mcntHP_NAME(11)
        End Sub

    End Class

End Namespace

Namespace cntHaedPanel86

    ''' <summary>The same header for the 800-pixel screens.</summary>
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class

End Namespace
