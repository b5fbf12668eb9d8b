' Routes a second launch of the program to the running main form: if the first command-line
' argument is an existing audio file it is added, then the file grid is re-sorted by Status. Each
' step has its own empty Catch, so a failure skips only that step.
Imports System.IO

Namespace My
	Partial Friend Class MyApplication
		Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
			e.BringToForeground = True

			Try
				' This throws when the new launch has no arguments, and the empty Catch turns that
				' into a no-op.
				Dim sPath As String = e.CommandLine(0)
				If IO.File.Exists(sPath) = True Then
					If sPath.ToLower.EndsWith(".mp3") OrElse _
					 sPath.ToLower.EndsWith(".wma") OrElse _
					 sPath.ToLower.EndsWith(".ogg") OrElse _
					 sPath.ToLower.EndsWith(".m4a") OrElse _
					 sPath.ToLower.EndsWith(".m4p") OrElse _
					 sPath.ToLower.EndsWith(".flac") Then
						CType(My.Application.MainForm, frmMain).AddFile(sPath)
					End If
				End If
			Catch ex As Exception

			End Try
			Try
				CType(My.Application.MainForm, frmMain).grdFiles.DisplayLayout.Bands(0).SortedColumns.Clear()
			Catch ex As Exception
			End Try
			Try
				CType(My.Application.MainForm, frmMain).grdFiles.DisplayLayout.Bands(0).SortedColumns.Add("Status", False, False)
				CType(My.Application.MainForm, frmMain).grdFiles.DisplayLayout.Rows.EnsureSortedAndFiltered()
			Catch ex As Exception
			End Try
		End Sub
	End Class
End Namespace
