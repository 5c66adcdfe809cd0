''' <summary>
''' One tab holding an ExWebBrowser2. It passes the browser's events up, and the sender is the
''' browser, not the page, save for WindowClosing, whose sender is the page.
''' </summary>
Public Class WebTabPage
  Inherits TabPage

  ''' <summary>
  ''' WithEvents lets the Handles clauses below bind to this browser, which the page docks as its
  ''' content.
  ''' </summary>
  Private WithEvents _WebBrowser As ExWebBrowser2 = New ExWebBrowser2 '网页浏览器
  Private WithEvents btnClose As ToolStripButton = New ToolStripButton '关闭按钮

  Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler
#Region " 链接新窗口事件 "
  Public Event NewWindow2 As WebBrowserNewWindow2EventHandler
#End Region
    Public Event ProgressChanged As WebBrowserProgressChangedEventHandler
    Public Event StatusTextChanged As EventHandler
  Public Event WindowClosing As EventHandler

  Private m_cbURL As ComboBox
  Private m_WB As WebBrowser
  Private m_Pic As PictureBox

  ''' <summary>
  ''' PerformClick raises btnClose.Click, whose handler raises WindowClosing with the page as
  ''' sender. WebTabControl then removes the page unless it is at index 0.
  ''' </summary>
  Public Sub Close()

    Me.btnClose.PerformClick() '关闭按钮---关闭按钮默认在最右边。可以使用此方法关闭。

  End Sub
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
    Public Overloads WriteOnly Property Pic() As PictureBox
        Set(ByVal value As PictureBox)
            Me.m_Pic = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows applies only through a WebTabPage-typed reference; a plain TabPage reference sets
    ''' the base Text uncut. For example, "Hello wonderful world" (21 characters) becomes "Hello
    ''' wond", and Nothing becomes an empty string.
    ''' </summary>
    Public Shadows Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            If IsNothing(value) Then
                MyBase.Text = String.Empty
            Else
                MyBase.Text = value.Substring(0, IIf(value.Length > 10, 10, value.Length)) '标签控件的长度，必须小于10
            End If
        End Set
    End Property

    Public ReadOnly Property WebBrowser() As ExWebBrowser2
        Get
            Return _WebBrowser
        End Get
    End Property

    Public Sub New(ByRef _WB As WebBrowser, ByRef _cbURL As ComboBox, ByVal _Pic As PictureBox)
        MyBase.New()
        ' The fields are set first so that they can be passed on to the browser once layout
        ' resumes.
        Me.m_WB = _WB
        Me.m_cbURL = _cbURL
        Me.m_Pic = _Pic

        Me.SuspendLayout()

        With Me.btnClose
            .Alignment = ToolStripItemAlignment.Right
            .Overflow = ToolStripItemOverflow.Never
            .Font = New Font("Marlett", 9)
            .Text = "r"
        End With

        Me.Controls.Add(Me._WebBrowser) 'ExWebBrowser2，加入至选项卡中用作
        Me._WebBrowser.Dock = DockStyle.Fill
        ' BringToFront puts the browser at the top of the z-order, so it takes the page area given
        ' by Fill docking.
        Me._WebBrowser.BringToFront()
        Me.ResumeLayout()

        Me._WebBrowser.cbURL = Me.m_cbURL
        Me._WebBrowser.WB = Me.m_WB
        Me._WebBrowser.Pic = Me.m_Pic

    End Sub
    Private Sub WebBrowser_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles _WebBrowser.Navigated
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' The page itself is the sender, so that WebTabControl closes this tab.
        RaiseEvent WindowClosing(Me, e)
    End Sub
    ''' <summary>
    ''' The title goes through the shadowed Text, so the tab label is cut to at most 10 characters.
    ''' </summary>
    Private Sub WebBrowser_DocumentTitleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _WebBrowser.DocumentTitleChanged
        '网页标题加载完成时，更新标签栏内容
        Me.Text = CType(sender, WebBrowser).DocumentTitle
    End Sub
    Private Sub WebBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles _WebBrowser.DocumentCompleted
        RaiseEvent DocumentCompleted(sender, e)
    End Sub
    Private Sub WebBrowser_StatusTextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _WebBrowser.StatusTextChanged
        RaiseEvent StatusTextChanged(sender, e)
    End Sub
    Private Sub WebBrowser_ProgressChanged(ByVal sender As Object, ByVal e As WebBrowserProgressChangedEventArgs) Handles _WebBrowser.ProgressChanged
        RaiseEvent ProgressChanged(sender, e)
    End Sub

#Region " WebBrowser_NewWindow2---Handles _WebBrowser.NewWindow2"
    Private Sub WebBrowser_NewWindow2(ByVal sender As Object, ByVal e As WebBrowserNewWindow2EventArgs) Handles _WebBrowser.NewWindow2
        RaiseEvent NewWindow2(sender, e)
    End Sub
#End Region
    ''' <summary>
    ''' The browser's own close request is raised with the page as sender, like the close button, so
    ''' WebTabControl can find and remove this tab.
    ''' </summary>
    Private Sub WebBrowser_WindowClosing(ByVal sender As Object, ByVal e As EventArgs) Handles _WebBrowser.WindowClosing
        RaiseEvent WindowClosing(Me, e)
    End Sub
End Class
