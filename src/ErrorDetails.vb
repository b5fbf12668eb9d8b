''' <summary>
''' Form that shows the error text passed to its constructor in a text box.
''' </summary>
Public Class ErrorDetails

  Public Sub New(ByVal errorText As String)
    InitializeComponent()
    txtErrorDetails.Text = errorText
  End Sub

End Class
