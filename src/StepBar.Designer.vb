Imports Infragistics.Win.UltraWinToolTip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StepBar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StepBar))
    Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Step 1 - Configure file names and folder paths", Infragistics.Win.ToolTipImage.Info, "", Infragistics.Win.DefaultableBoolean.[Default])
    Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Step 2 - Select files and folders", Infragistics.Win.ToolTipImage.Info, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
    Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Step 3 - Review changes before starting", Infragistics.Win.ToolTipImage.Info, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
    Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Step 4 - The selected changes are being made", Infragistics.Win.ToolTipImage.Info, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.pbStep1 = New System.Windows.Forms.PictureBox()
    Me.pbStep2 = New System.Windows.Forms.PictureBox()
    Me.pbStep3 = New System.Windows.Forms.PictureBox()
    Me.pbStep4 = New System.Windows.Forms.PictureBox()
    Me.ttm1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
    CType(Me.pbStep1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbStep2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbStep3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbStep4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'pbStep1
    '
    Me.pbStep1.BackColor = System.Drawing.Color.Transparent
    Me.pbStep1.Dock = System.Windows.Forms.DockStyle.Left
    Me.pbStep1.Image = CType(resources.GetObject("pbStep1.Image"), System.Drawing.Image)
    Me.pbStep1.Location = New System.Drawing.Point(0, 0)
    Me.pbStep1.MaximumSize = New System.Drawing.Size(15, 15)
    Me.pbStep1.Name = "pbStep1"
    Me.pbStep1.Size = New System.Drawing.Size(15, 15)
    Me.pbStep1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.pbStep1.TabIndex = 0
    Me.pbStep1.TabStop = False
    UltraToolTipInfo1.ToolTipImage = Infragistics.Win.ToolTipImage.Info
    UltraToolTipInfo1.ToolTipText = "Step 1 - Configure file names and folder paths"
    Me.ttm1.SetUltraToolTip(Me.pbStep1, UltraToolTipInfo1)
    '
    'pbStep2
    '
    Me.pbStep2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.pbStep2.BackColor = System.Drawing.Color.Transparent
    Me.pbStep2.Image = CType(resources.GetObject("pbStep2.Image"), System.Drawing.Image)
    Me.pbStep2.Location = New System.Drawing.Point(111, 0)
    Me.pbStep2.MinimumSize = New System.Drawing.Size(15, 15)
    Me.pbStep2.Name = "pbStep2"
    Me.pbStep2.Size = New System.Drawing.Size(15, 15)
    Me.pbStep2.TabIndex = 1
    Me.pbStep2.TabStop = False
    UltraToolTipInfo2.ToolTipImage = Infragistics.Win.ToolTipImage.Info
    UltraToolTipInfo2.ToolTipText = "Step 2 - Select files and folders"
    Me.ttm1.SetUltraToolTip(Me.pbStep2, UltraToolTipInfo2)
    '
    'pbStep3
    '
    Me.pbStep3.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.pbStep3.BackColor = System.Drawing.Color.Transparent
    Me.pbStep3.Image = CType(resources.GetObject("pbStep3.Image"), System.Drawing.Image)
    Me.pbStep3.Location = New System.Drawing.Point(220, 0)
    Me.pbStep3.MinimumSize = New System.Drawing.Size(15, 15)
    Me.pbStep3.Name = "pbStep3"
    Me.pbStep3.Size = New System.Drawing.Size(15, 15)
    Me.pbStep3.TabIndex = 2
    Me.pbStep3.TabStop = False
    UltraToolTipInfo3.ToolTipImage = Infragistics.Win.ToolTipImage.Info
    UltraToolTipInfo3.ToolTipText = "Step 3 - Review changes before starting"
    Me.ttm1.SetUltraToolTip(Me.pbStep3, UltraToolTipInfo3)
    '
    'pbStep4
    '
    Me.pbStep4.BackColor = System.Drawing.Color.Transparent
    Me.pbStep4.Dock = System.Windows.Forms.DockStyle.Right
    Me.pbStep4.Image = CType(resources.GetObject("pbStep4.Image"), System.Drawing.Image)
    Me.pbStep4.Location = New System.Drawing.Point(319, 0)
    Me.pbStep4.MaximumSize = New System.Drawing.Size(15, 15)
    Me.pbStep4.Name = "pbStep4"
    Me.pbStep4.Size = New System.Drawing.Size(15, 15)
    Me.pbStep4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.pbStep4.TabIndex = 3
    Me.pbStep4.TabStop = False
    UltraToolTipInfo4.ToolTipImage = Infragistics.Win.ToolTipImage.Info
    UltraToolTipInfo4.ToolTipText = "Step 4 - The selected changes are being made"
    Me.ttm1.SetUltraToolTip(Me.pbStep4, UltraToolTipInfo4)
    '
    'ttm1
    '
    Appearance2.BackColor = System.Drawing.Color.White
    Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
    Appearance2.FontData.BoldAsString = "True"
    Appearance2.FontData.Name = "Verdana"
    Appearance2.FontData.SizeInPoints = 8.25!
    Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
    Me.ttm1.Appearance = Appearance2
    Me.ttm1.ContainingControl = Me
    Me.ttm1.DisplayStyle = Infragistics.Win.ToolTipDisplayStyle.Borderless
    Me.ttm1.InitialDelay = 1000
    Me.ttm1.ToolTipImage = Infragistics.Win.ToolTipImage.Info
    Appearance1.BackColor = System.Drawing.Color.White
    Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(185, Byte), Integer))
    Appearance1.FontData.BoldAsString = "True"
    Appearance1.FontData.Name = "Verdana"
    Appearance1.FontData.SizeInPoints = 8.25!
    Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
    Me.ttm1.ToolTipTitleAppearance = Appearance1
    '
    'StepBar
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Transparent
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Controls.Add(Me.pbStep4)
    Me.Controls.Add(Me.pbStep3)
    Me.Controls.Add(Me.pbStep2)
    Me.Controls.Add(Me.pbStep1)
    Me.DoubleBuffered = True
    Me.MaximumSize = New System.Drawing.Size(400, 15)
    Me.MinimumSize = New System.Drawing.Size(150, 15)
    Me.Name = "StepBar"
    Me.Size = New System.Drawing.Size(334, 15)
    CType(Me.pbStep1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbStep2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbStep3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbStep4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

    Friend WithEvents pbStep1 As System.Windows.Forms.PictureBox
  Friend WithEvents pbStep2 As System.Windows.Forms.PictureBox
  Friend WithEvents pbStep3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbStep4 As System.Windows.Forms.PictureBox
    Friend WithEvents ttm1 As UltraToolTipManager
End Class
