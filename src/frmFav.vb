''' <summary>
''' The add-bookmark dialog: the bookmark's name and its category.
''' </summary>
Public Class frmFav

    Public Property FavName() As String
        Get
            Return txtName.Text
        End Get
        Set(ByVal value As String)
            txtName.Text = value
        End Set
    End Property

    Public Property FavFolder() As String
        Get
            Return cbFolder.Text
        End Get
        Set(ByVal value As String)
            cbFolder.SelectedItem = value
        End Set
    End Property

End Class
