' Paints a resource image stretched over the whole client area as the form's background, and gives
' UltraGrid1 a draw filter built from the up and down arrow images.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Drawing

Public Class Form1


    Sub New()
        InitializeComponent()
         ' ResizeRedraw repaints the whole form on every resize so the stretched background
         ' rescales, while double buffering avoids flicker.
         Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UltraGrid1.DrawFilter = New SortIndicatorDrawFilter(My.Resources.ArrowUp, My.Resources.ArrowDown)
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Each read of the resource makes a new bitmap, so it is disposed after drawing.
        Using bg As Bitmap = My.Resources.BGFlourish
            With e.Graphics
                .DrawImage(bg, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height)
            End With
        End Using
    End Sub

End Class
