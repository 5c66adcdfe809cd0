''' <summary>
''' TabControl whose tabs can be put in a new order: with SortTabDragDrop, a tab dragged with the left
''' button and dropped on another tab takes that tab's place. The tab strip keeps the mouse while the
''' button is down, so the drop is its own MouseUp; a click, released where it was pressed, moves nothing
''' even when its handlers add tabs under the pointer.
''' </summary>
Public Class TabControlEx
    Inherits TabControl

    ''' <summary>
    ''' Holds the tab under the last left-button press while SortTabDragDrop is on, and Nothing
    ''' otherwise; OnMouseUp clears it on every release, so each drop is acted on once.
    ''' </summary>
    Private m_DragTab As TabPage
    ''' <summary>
    ''' Holds the dragged tab's rectangle as it was at the press. The release is tested against this
    ''' saved area rather than against the tab now under the pointer, so a tab slid under the
    ''' pointer in between still reads as a click.
    ''' </summary>
    Private m_DragRect As Rectangle

    Public Property SortTabDragDrop As Boolean

    ''' <summary>
    ''' Scans the tab rectangles in index order and returns the first that holds the point, or
    ''' Nothing when the point is on no tab, such as on the empty strip or the page body.
    ''' </summary>
    Private Function TabAt(ByVal location As Point) As TabPage
        For i As Integer = 0 To TabPages.Count - 1
            If GetTabRect(i).Contains(location) Then Return TabPages(i)
        Next
        Return Nothing
    End Function

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        ' With sorting off or any other button, the field is reset to Nothing, so a tab from an
        ' earlier press can't be dropped later.
        m_DragTab = If(SortTabDragDrop AndAlso e.Button = MouseButtons.Left, TabAt(e.Location), Nothing)
        ' IndexOf always finds the page here, since TabAt has just taken it from TabPages.
        If m_DragTab IsNot Nothing Then m_DragRect = GetTabRect(TabPages.IndexOf(m_DragTab))
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        Dim dragged As TabPage = m_DragTab
        Dim target As TabPage = TabAt(e.Location)
        m_DragTab = Nothing
        ' Worked case with tabs A,B,C: dropping A on C takes index 2, removes A (B,C), inserts at
        ' 2 and gives B,C,A; dropping C on A takes index 0 and gives C,A,B. So a tab dragged right
        ' lands after its target and one dragged left lands before it.
        If dragged IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso target IsNot Nothing AndAlso target IsNot dragged AndAlso Not m_DragRect.Contains(e.Location) Then
            Dim index As Integer = TabPages.IndexOf(target)
            TabPages.Remove(dragged)
            TabPages.Insert(index, dragged)
            SelectedTab = dragged
        End If
        ' The base call comes after the move, so MouseUp subscribers see the new order.
        MyBase.OnMouseUp(e)
    End Sub
End Class

Public Class WebTabControl
    Inherits TabControlEx
    ''' <summary>
    ''' Singleton from PCDatas.getInstance; it is used only when the selection changes, with the
    ''' selected tab's browser and m_WB.
    ''' </summary>
    Private m_PCDatas As PCDatas

    Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler
    Public Event ProgressChanged As WebBrowserProgressChangedEventHandler
    Public Event StatusTextChanged As EventHandler

    ''' <summary>
    ''' These host controls are handed to each WebTabPage as it is built. Setting them affects only
    ''' pages built afterwards; the two pages made in New get Nothing, because the fields are still
    ''' unset then.
    ''' </summary>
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

    Public Sub New()
        MyBase.New()

        m_PCDatas = PCDatas.getInstance

        ' AppendNewWebTabPage adds at the end. The second page therefore stays last, and the mouse
        ' handlers below treat the last tab as the "+" tab.
        Me.AppendNewWebTabPage() '建立第一个网页
        Me.AppendNewWebTabPage() '建立第二个网页，作菜单用
    End Sub

    Private Sub WebTabPage_NewWindow2(ByVal sender As Object, ByVal e As WebBrowserNewWindow2EventArgs)
        Dim webPage As WebTabPage = Me.AddNewWebTabPage
        webPage.cbURL = m_cbURL
        webPage.WB = m_WB
        webPage.Pic = m_Pic

        ' Passing the new tab's Application back through ppDisp makes the requested window load in
        ' that tab.
        e.ppDisp = webPage.WebBrowser.Application
        webPage.WebBrowser.RegisterAsBrowser = True
    End Sub

    Private Sub WebTabPage_WindowClosing(ByVal sender As Object, ByVal e As EventArgs)
        ' This acts on the tab that asks to close, the sender. The first tab (index 0) is never
        ' closed here.
        Dim webPage As TabPage = CType(sender, TabPage)
        If (Me.TabPages.IndexOf(webPage) > 0) Then
            ' Moving the selection left before removing the selected page keeps a valid tab selected.
            If webPage Is Me.SelectedTab Then Me.SelectedIndex = Me.SelectedIndex - 1
            Me.Controls.Remove(webPage)
            webPage.Dispose()
        End If
    End Sub

    Private Sub WebTabPage_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
        RaiseEvent DocumentCompleted(sender, e)
    End Sub

    Private Sub WebTabPage_StatusTextChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent StatusTextChanged(sender, e)
    End Sub
    Private Sub WebTabPage_ProgressChanged(ByVal sender As Object, ByVal e As WebBrowserProgressChangedEventArgs)
        RaiseEvent ProgressChanged(sender, e)
    End Sub

    Public Sub NewWindow()
        Me.AddNewWebTabPage()
    End Sub
    ''' <summary>
    ''' Inserting at Count - 1 puts the new page just before the last ("+") tab. For example, [A, +]
    ''' has Count 2, so the insert at index 1 gives [A, new, +].
    ''' </summary>
    Public Function AddNewWebTabPage() As WebTabPage
        Dim webPage As WebTabPage = New WebTabPage(m_WB, m_cbURL, m_Pic)
        AddHandler webPage.NewWindow2, AddressOf WebTabPage_NewWindow2
        AddHandler webPage.DocumentCompleted, AddressOf WebTabPage_DocumentCompleted
        AddHandler webPage.WindowClosing, AddressOf WebTabPage_WindowClosing
        AddHandler webPage.StatusTextChanged, AddressOf WebTabPage_StatusTextChanged
        AddHandler webPage.ProgressChanged, AddressOf WebTabPage_ProgressChanged

        MyBase.TabPages.Insert(MyBase.TabPages.Count - 1, webPage)
        MyBase.SelectedTab = webPage

        Return webPage
    End Function
    ''' <summary>
    ''' Adds at the very end with no "+" offset, so it suits only the start-up pages built in New.
    ''' </summary>
    Private Function AppendNewWebTabPage() As WebTabPage
        Dim webPage As WebTabPage = New WebTabPage(m_WB, m_cbURL, m_Pic)
        AddHandler webPage.NewWindow2, AddressOf WebTabPage_NewWindow2
        AddHandler webPage.DocumentCompleted, AddressOf WebTabPage_DocumentCompleted
        AddHandler webPage.WindowClosing, AddressOf WebTabPage_WindowClosing
        AddHandler webPage.StatusTextChanged, AddressOf WebTabPage_StatusTextChanged
        AddHandler webPage.ProgressChanged, AddressOf WebTabPage_ProgressChanged

        MyBase.Controls.Add(webPage)
        MyBase.SelectedTab = webPage

        Return webPage
    End Function

    ''' <summary>
    ''' Gives the base selection as a WebTabPage, so callers can reach .WebBrowser directly. It is
    ''' Nothing when no tab is selected.
    ''' </summary>
    Shadows Property SelectedTab() As WebTabPage
        Get
            Return MyBase.SelectedTab
        End Get
        Set(ByVal value As WebTabPage)
            MyBase.SelectedTab = value
        End Set
    End Property
#Region " 点击““+””新建，右键单击文件夹关闭 "
    Private Sub WebTabControl_MouseClick(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick '控件鼠标点击事件
        Dim i As Integer
        Dim mytapage As WebTabPage
        Select Case e.Button '判断鼠标按下的是那个键
            Case Windows.Forms.MouseButtons.Right '鼠标右键
                For i = 0 To Me.TabCount - 1 '枚举选项卡
                    ' This "+" test does not depend on i, so it settles on the first pass: a
                    ' right-click on the last tab closes nothing. The edges are inclusive here,
                    ' unlike Rectangle.Contains.
                    If (Me.GetTabRect(Me.TabPages.Count - 1).Left <= e.X) And (Me.GetTabRect(Me.TabPages.Count - 1).Right >= e.X) And (Me.GetTabRect(Me.TabPages.Count - 1).Top <= e.Y) And (Me.GetTabRect(Me.TabPages.Count - 1).Bottom >= e.Y) Then Exit For '判断鼠标点击是否在“+”范围
                    If (Me.GetTabRect(i).Left <= e.X) And (Me.GetTabRect(i).Right >= e.X) And (Me.GetTabRect(i).Top <= e.Y) And (Me.GetTabRect(i).Bottom >= e.Y) Then '判断鼠标点击是否选项卡(处于其范围内)
                        mytapage = CType(Me.TabPages.Item(i), WebTabPage)
                        ' Disposing a control takes it out of its parent's collection, so this
                        ' alone closes the tab.
                        mytapage.Dispose() '卸载选项卡
                        Exit For '退出当前枚举
                    End If
                Next i
            Case Windows.Forms.MouseButtons.Left '鼠标左键
                If (Me.GetTabRect(Me.TabPages.Count - 1).Left <= e.X) And (Me.GetTabRect(Me.TabPages.Count - 1).Right >= e.X) And (Me.GetTabRect(Me.TabPages.Count - 1).Top <= e.Y) And (Me.GetTabRect(Me.TabPages.Count - 1).Bottom >= e.Y) Then '判断鼠标点击是否在“+”范围
                    Dim newTab As WebTabPage = AddNewWebTabPage()
                    newTab.WebBrowser.Navigate("http://start.example/")
                End If
        End Select
    End Sub
#End Region
#Region " 鼠标双击选项卡，分离窗口 "
    ''' <summary>
    ''' Same scan as TabAt, but it returns the index, with -1 when the point is on no tab.
    ''' </summary>
    Private Function TabIndexFromPoint(ByVal point As Point) As Integer '鼠标所在选项卡索引
        Dim i As Integer
        For i = 0 To Me.TabPages.Count - 1 '枚举选项卡
            If (Me.GetTabRect(i).Contains(point)) Then Return i '返回选项卡索引
        Next
        Return -1
    End Function
    Private Sub WebTabControl_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Right Then Return
        '如果鼠标按键为右键，返回
        Dim value As Integer = TabIndexFromPoint(e.Location) '获取鼠标所在选项卡索引
        If value < 0 Then Return
        ' The last index is the "+" tab, which is never detached.
        If value = Me.TabPages.Count - 1 Then Return
        Dim mytapage As WebTabPage = CType(Me.TabPages.Item(value), WebTabPage)
        '获取选项卡
        If mytapage.WebBrowser Is Nothing Then Return
        If mytapage.WebBrowser.Url Is Nothing Then Return
        '如果选项卡网址为空，返回

        Dim SetForm As Form2 = New Form2 '声明窗体
        ' The address is read before the page is disposed, since disposing takes its browser with
        ' it.
        SetForm.URL = mytapage.WebBrowser.Url.AbsoluteUri
        SetForm.Show() '显示窗体
        Me.TabPages.Remove(mytapage) '关闭选项卡
        mytapage.Dispose()
    End Sub
#End Region

    Private Sub WebTabControl_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' Focus moves into the selected page's document only when a document is loaded and doesn't
        ' already have focus.
        If Me.SelectedTab.WebBrowser.Document IsNot Nothing AndAlso Not Me.SelectedTab.WebBrowser.Document.Focused Then Me.SelectedTab.WebBrowser.Document.Focus()
    End Sub

    Private Sub WebTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SelectedIndexChanged
    Try
      ' Any failure here goes to the Catch, for instance m_cbURL or the selection being Nothing.
      ' The Catch then adds a tab at the start page.
      If Me.SelectedTab.WebBrowser.Url IsNot Nothing Then Me.m_cbURL.Text = Me.SelectedTab.WebBrowser.Url.AbsoluteUri

        '更新工具栏
        m_PCDatas.GetPCDatas(Me.SelectedTab.WebBrowser, Me.m_WB)
        Exit Sub
    Catch ex As Exception
    Me.AddNewWebTabPage.WebBrowser.Navigate("http://start.example/") '默认首页
    End Try
    End Sub
End Class

''' <summary>
''' Carries a tab index along with the button, click count, coordinates and wheel delta that are
''' passed through to MouseEventArgs.
''' </summary>
Public Class TabMouseEventArgs
    Inherits MouseEventArgs

    Private _tabIndex As Integer

    Public Sub New(ByVal tabIndex As Integer, ByVal button As MouseButtons, ByVal clicks As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delta As Integer)
        MyBase.New(button, clicks, x, y, delta)
        Me._tabIndex = tabIndex
    End Sub

    Public ReadOnly Property TabIndex() As Integer
        Get
            Return Me._tabIndex
        End Get
    End Property

End Class
