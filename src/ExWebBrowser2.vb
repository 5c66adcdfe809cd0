''' <summary>
''' The page asks for a new window. Handing back another browser's Application in ppDisp takes the
''' new window into that browser; Cancel refuses it.
''' </summary>
Public Class WebBrowserNewWindow2EventArgs
    Inherits System.ComponentModel.CancelEventArgs

    Public Property ppDisp As Object
End Class

Public Delegate Sub WebBrowserNewWindow2EventHandler(ByVal sender As Object, ByVal e As WebBrowserNewWindow2EventArgs)

''' <summary>
''' The browser of one tab. When a page of its own has loaded while its tab is the selected one, it
''' shows the URL in the address box and reads the page into the data panel, as
''' WebTabControl_SelectedIndexChanged does; the busy picture shows while it loads.
''' </summary>
Public Class ExWebBrowser2
    Inherits WebBrowser

    Public Event NewWindow2 As WebBrowserNewWindow2EventHandler
    ' WinForms on this platform tells of no page that closes its own window.
    Public Event WindowClosing As EventHandler

    Private m_cbURL As ComboBox
    Private m_WB As WebBrowser
    Private m_Pic As PictureBox

    WriteOnly Property cbURL() As ComboBox
        Set(ByVal value As ComboBox)
            Me.m_cbURL = value
        End Set
    End Property
    WriteOnly Property WB() As WebBrowser
        Set(ByVal value As WebBrowser)
            Me.m_WB = value
        End Set
    End Property
    WriteOnly Property Pic() As PictureBox
        Set(ByVal value As PictureBox)
            Me.m_Pic = value
        End Set
    End Property

    ''' <summary>
    ''' What a NewWindow2 handler hands back in ppDisp to take the new window into this browser.
    ''' </summary>
    Public ReadOnly Property Application() As Object
        Get
            Return Me
        End Get
    End Property

    Public Property RegisterAsBrowser As Boolean

    Private ReadOnly Property IsSelectedTab() As Boolean
        Get
            Dim tabs As TabControl = TryCast(Me.Parent?.Parent, TabControl)
            Return tabs IsNot Nothing AndAlso tabs.SelectedTab Is Me.Parent
        End Get
    End Property

    Protected Overrides Sub OnNavigating(ByVal e As WebBrowserNavigatingEventArgs)
        MyBase.OnNavigating(e)
        If m_Pic IsNot Nothing AndAlso IsSelectedTab Then m_Pic.Visible = True
    End Sub

    Protected Overrides Sub OnDocumentCompleted(ByVal e As WebBrowserDocumentCompletedEventArgs)
        MyBase.OnDocumentCompleted(e)
        ' Frames complete with their own Url; only the page's own load is read.
        If e.Url <> Me.Url OrElse Not IsSelectedTab Then Exit Sub
        If m_Pic IsNot Nothing Then m_Pic.Visible = False
        If m_cbURL IsNot Nothing Then m_cbURL.Text = Me.Url.AbsoluteUri
        If m_WB IsNot Nothing Then PCDatas.getInstance.GetPCDatas(Me, m_WB)
    End Sub

    Protected Overrides Sub OnNewWindow(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnNewWindow(e)
        Dim e2 As New WebBrowserNewWindow2EventArgs
        RaiseEvent NewWindow2(Me, e2)
        ' A window taken into another browser is not opened on its own.
        e.Cancel = e2.Cancel OrElse e2.ppDisp IsNot Nothing
    End Sub
End Class
