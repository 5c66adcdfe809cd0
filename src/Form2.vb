''' <summary>
''' A page moved out of the tabs into its own window. URL, set before Show, is the page it loads.
''' </summary>
Public Class Form2

    Public Property URL As String

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        WebBrowser1.Navigate(URL)
    End Sub

End Class
