''' <summary>
''' Asks for a folder and the music file types to look for in it. Closes with OK when a folder is
''' given.
''' </summary>
Public Class frmAddFolder

    ''' <summary>The search patterns of the ticked types, such as "*.mp3".</summary>
    Public ReadOnly Property FileTypes As List(Of String)
        Get
            Dim types As New List(Of String)
            For Each chk As CheckBox In flpTypes.Controls
                If chk.Checked Then types.Add("*." & chk.Text)
            Next
            Return types
        End Get
    End Property

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowse.Click
        Dim fb As New FolderBrowserDialog
        fb.Description = "Select a folder with music files to add"
        If IO.Directory.Exists(txtFolder.Text.Trim) Then fb.SelectedPath = txtFolder.Text.Trim
        If fb.ShowDialog = Windows.Forms.DialogResult.OK Then txtFolder.Text = fb.SelectedPath
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If IO.Directory.Exists(txtFolder.Text.Trim) Then DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
