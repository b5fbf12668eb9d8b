<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorDetails
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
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
    Me.txtErrorDetails = New System.Windows.Forms.TextBox
    Me.SuspendLayout()
    '
    'txtErrorDetails
    '
    Me.txtErrorDetails.Dock = System.Windows.Forms.DockStyle.Fill
    Me.txtErrorDetails.Location = New System.Drawing.Point(0, 0)
    Me.txtErrorDetails.Multiline = True
    Me.txtErrorDetails.Name = "txtErrorDetails"
    Me.txtErrorDetails.ReadOnly = True
    Me.txtErrorDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
    Me.txtErrorDetails.Size = New System.Drawing.Size(387, 377)
    Me.txtErrorDetails.TabIndex = 0
    '
    'ErrorDetails
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(387, 377)
    Me.Controls.Add(Me.txtErrorDetails)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "ErrorDetails"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Error Details"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents txtErrorDetails As System.Windows.Forms.TextBox
End Class
