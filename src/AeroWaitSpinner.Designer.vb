<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AeroWaitSpinner
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' The frame timer is not in components, so it is stopped and released here.
            If disposing Then tmr.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AeroWaitSpinner))
        Me.imgMedium = New System.Windows.Forms.ImageList(Me.components)
        Me.imgSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'imgMedium
        '
        Me.imgMedium.ImageStream = CType(resources.GetObject("imgMedium.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMedium.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMedium.Images.SetKeyName(0, "1.24.png")
        Me.imgMedium.Images.SetKeyName(1, "2.24.png")
        Me.imgMedium.Images.SetKeyName(2, "3.24.png")
        Me.imgMedium.Images.SetKeyName(3, "4.24.png")
        Me.imgMedium.Images.SetKeyName(4, "5.24.png")
        Me.imgMedium.Images.SetKeyName(5, "6.24.png")
        Me.imgMedium.Images.SetKeyName(6, "7.24.png")
        Me.imgMedium.Images.SetKeyName(7, "8.24.png")
        Me.imgMedium.Images.SetKeyName(8, "9.24.png")
        Me.imgMedium.Images.SetKeyName(9, "10.24.png")
        Me.imgMedium.Images.SetKeyName(10, "11.24.png")
        Me.imgMedium.Images.SetKeyName(11, "12.24.png")
        Me.imgMedium.Images.SetKeyName(12, "13.24.png")
        Me.imgMedium.Images.SetKeyName(13, "14.24.png")
        Me.imgMedium.Images.SetKeyName(14, "15.24.png")
        Me.imgMedium.Images.SetKeyName(15, "16.24.png")
        Me.imgMedium.Images.SetKeyName(16, "17.24.png")
        Me.imgMedium.Images.SetKeyName(17, "18.24.png")
        '
        'imgSmall
        '
        Me.imgSmall.ImageStream = CType(resources.GetObject("imgSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.imgSmall.Images.SetKeyName(0, "1.png")
        Me.imgSmall.Images.SetKeyName(1, "2.png")
        Me.imgSmall.Images.SetKeyName(2, "3.png")
        Me.imgSmall.Images.SetKeyName(3, "4.png")
        Me.imgSmall.Images.SetKeyName(4, "5.png")
        Me.imgSmall.Images.SetKeyName(5, "6.png")
        Me.imgSmall.Images.SetKeyName(6, "7.png")
        Me.imgSmall.Images.SetKeyName(7, "8.png")
        Me.imgSmall.Images.SetKeyName(8, "9.png")
        Me.imgSmall.Images.SetKeyName(9, "10.png")
        Me.imgSmall.Images.SetKeyName(10, "11.png")
        Me.imgSmall.Images.SetKeyName(11, "12.png")
        Me.imgSmall.Images.SetKeyName(12, "13.png")
        Me.imgSmall.Images.SetKeyName(13, "14.png")
        Me.imgSmall.Images.SetKeyName(14, "15.png")
        Me.imgSmall.Images.SetKeyName(15, "16.png")
        Me.imgSmall.Images.SetKeyName(16, "17.png")
        Me.imgSmall.Images.SetKeyName(17, "18.png")
        '
        'AeroWaitSpinner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DoubleBuffered = True
        Me.Name = "AeroWaitSpinner"
        Me.Size = New System.Drawing.Size(30, 30)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgMedium As System.Windows.Forms.ImageList
    Friend WithEvents imgSmall As System.Windows.Forms.ImageList

End Class
