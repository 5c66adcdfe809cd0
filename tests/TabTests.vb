''' <summary>
''' Tests TabControl1's tab strip. The "+" tab at the end opens a new tab before itself, a right
''' click closes a tab but not "+", and a tab that closes itself is removed. Selecting a tab updates
''' cbURL, a left-button drag reorders tabs, and a double-click moves the page into a Form2 window.
''' Center and ClickTab raise mouse events at the middle of GetTabRect for the tab.
''' </summary>
Public Class TabTests

    Private Shared Function Center(ByVal frm As Form1, ByVal index As Integer) As Point
        Dim r As Rectangle = frm.TabControl1.GetTabRect(index)
        ' For example, a rectangle at X 10, width 100, Y 2, height 20 gives (60, 12).
        Return New Point(r.X + r.Width \ 2, r.Y + r.Height \ 2)
    End Function

    ''' <summary>
    ''' Fires the given mouse events at the tab's centre; none given, a click in WinForms' order.
    ''' </summary>
    Private Shared Sub ClickTab(ByVal frm As Form1, ByVal index As Integer, ByVal button As MouseButtons, ByVal ParamArray onEvents() As String)
        Dim p As Point = Center(frm, index)
        ' With no events named, a full click is sent as down, click, up.
        If onEvents.Length = 0 Then onEvents = {"OnMouseDown", "OnMouseClick", "OnMouseUp"}
        For Each onEvent As String In onEvents
            Fire(frm.TabControl1, onEvent, New MouseEventArgs(button, 1, p.X, p.Y, 0))
        Next
    End Sub

    <Fact>
    Public Sub PlusOpensATabRightClickClosesOneButNotPlus()
        Dim frm As Form1 = StartForm1()
        Try
            Dim tabs As TabControl.TabPageCollection = frm.TabControl1.TabPages
            Dim plus As TabPage = tabs(1)
            ' Clicking "+" inserts a new tab before it and selects that tab, so "+" moves to index
            ' 2.
            ClickTab(frm, 1, MouseButtons.Left)
            Assert.Equal(3, tabs.Count)
            Assert.Same(plus, tabs(2))
            Assert.Same(tabs(1), frm.TabControl1.SelectedTab)
            Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://start.example/"))
            ' A right click on "+" closes nothing.
            ClickTab(frm, 2, MouseButtons.Right)
            Assert.Equal(3, tabs.Count)
            ClickTab(frm, 1, MouseButtons.Right)
            Assert.Equal(2, tabs.Count)

            ' A tab that asks to close is the one that goes, selected or not.
            Dim kept As WebTabPage = frm.TabControl1.AddNewWebTabPage
            frm.TabControl1.AddNewWebTabPage.Close()
            frm.TabControl1.AddNewWebTabPage()
            frm.TabControl1.SelectedTab = kept
            CType(tabs(2), WebTabPage).Close()
            Assert.Equal({tabs(0), kept, plus}, tabs.Cast(Of TabPage))
            Assert.Same(kept, frm.TabControl1.SelectedTab)
            ' The wheel over the strip while the selected tab has no page yet.
            Fire(frm.TabControl1, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, -120))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SelectingATabShowsItsUrlAndDraggingMovesIt()
        Dim frm As Form1 = StartForm1()
        Try
            Dim first As WebTabPage = frm.TabControl1.TabPages(0)
            Assert.True(Loaded(first, "http://lisge.com/bridatia/"))
            frm.TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://lisge.com/bridatia/r/k/k2.html")
            Dim second As WebTabPage = frm.TabControl1.SelectedTab
            Assert.True(Loaded(second, "http://lisge.com/bridatia/r/k/k2.html"))
            frm.TabControl1.SelectedTab = first
            Assert.Equal("http://lisge.com/bridatia/", frm.cbURL.Text)

            ' The first tab, taken with the left button, is dropped on the second.
            ClickTab(frm, 0, MouseButtons.Left, "OnMouseDown")
            ' Mouse-down on tab 0 and mouse-up on tab 1 swap the two pages.
            ClickTab(frm, 1, MouseButtons.Left, "OnMouseUp")
            Assert.Same(second, frm.TabControl1.TabPages(0))
            Assert.Same(first, frm.TabControl1.TabPages(1))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickMovesThePageIntoItsOwnWindow()
        Dim frm As Form1 = StartForm1("http://lisge.com/bridatia/r/k/k1.html")
        Dim detached As Form2 = Nothing
        Try
            Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://lisge.com/bridatia/r/k/k1.html"))
            frm.TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://lisge.com/bridatia/")
            Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://lisge.com/bridatia/"))
            ClickTab(frm, 0, MouseButtons.Left, "OnMouseDoubleClick")
            ' Single also checks that exactly one Form2 was opened.
            detached = Application.OpenForms.OfType(Of Form2).Single
            Assert.True(WaitFor(Function() detached.WebBrowser1.Url IsNot Nothing AndAlso detached.WebBrowser1.Url.AbsoluteUri = "http://lisge.com/bridatia/r/k/k1.html" AndAlso Not detached.WebBrowser1.IsBusy))
            ' The detached page's tab is removed, leaving the other page and "+".
            Assert.Equal(2, frm.TabControl1.TabCount)
        Finally
            ' The null-conditional call covers the case where Single threw before detached was
            ' set.
            detached?.Close()
            frm.Close()
        End Try
    End Sub
End Class
