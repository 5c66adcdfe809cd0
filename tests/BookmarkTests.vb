''' <summary>
''' Tests the bookmark bar of Form1 through its controls: adding a bookmark with the frmFav dialog,
''' the category guessed from the page, filtering by category, overflow under "&gt;&gt;", and
''' opening, opening in a new tab or deleting with the mouse. AddBookmark registers the dialog
''' answer with OnDialog before it clicks btnBookMark, so the answer is in place when the dialog
''' opens. ClickBar works out a point inside the n-th item from the widths of the items shown. Most
''' tests write draviTixData.xml before ShowForm1 so the form starts with those rows, then check the
''' shared PCDatas.getInstance.
''' </summary>
Public Class BookmarkTests

    ''' <summary>
    ''' The texts come back in bar order, so "&gt;&gt;" is included as the last entry whenever there
    ''' is overflow.
    ''' </summary>
    Private Shared Function Bar(ByVal frm As Form1) As String()
        Return frm.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray
    End Function

    ''' <summary>
    ''' Adds the page shown as a bookmark with お気に入り, answering the dialog with OK or Cancel, and
    ''' gives the name and category the dialog offered.
    ''' </summary>
    Private Shared Function AddBookmark(ByVal frm As Form1, ByVal ok As Boolean) As String()
        ' Stays Nothing if the dialog never appears, so callers indexing the result would fail
        ' rather than pass silently.
        Dim offered As String() = Nothing
        ' The name and category are read before a button is pressed, so Cancel still reports what
        ' the dialog offered.
        OnDialog(Of frmFav)(Sub(dlg)
                                offered = {dlg.FavName, dlg.FavFolder}
                                If ok Then dlg.btnOK.PerformClick() Else dlg.btnCancel.PerformClick()
                            End Sub)
        frm.btnBookMark.PerformClick()
        Return offered
    End Function

    ''' <summary>
    ''' Clicks the bar at the middle of its n-th item, as MenuStrip1_Click measures it.
    ''' </summary>
    Private Shared Sub ClickBar(ByVal frm As Form1, ByVal n As Integer, ByVal button As MouseButtons)
        ' The x value is 5, plus the widths of all items before item n, plus half of item n. For
        ' example, with widths 80 and 60, item 1 gives 5 + 80 + 60 \ 2 = 115; y is fixed at 5.
        Dim x As Integer = 5 + frm.MenuStrip1.Items.Cast(Of ToolStripItem).Take(n).Sum(Function(i) i.Width) + frm.MenuStrip1.Items(n).Width \ 2
        Fire(frm.MenuStrip1, "OnClick", New MouseEventArgs(button, 1, x, 5, 0))
    End Sub

    <Fact>
    Public Sub BookmarkAddOffersTitleAndCategoryAndCancelAddsNothing()
        Dim frm As Form1 = StartForm1("http://lisge.com/bridatia/r/k/k1.html")
        Try
            Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://lisge.com/bridatia/r/k/k1.html"))
            ' Cancel still returns the offered page title and category. The next line shows that
            ' no row was stored.
            Assert.Equal({"ENo.1 アルマ・テスト", "キャラ"}, AddBookmark(frm, False))
            Assert.Equal(0, PCDatas.getInstance.BookMark.Count)
            AddBookmark(frm, True)
            Assert.Equal({"ENo.1 アルマ・テスト"}, Bar(frm))
            ' The first bookmark in an empty table gets display order 1.
            Assert.Equal(1, PCDatas.getInstance.BookMark(0).DspOdr)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CategoryIsGuessedFromTheUrlMostSpecificFirst()
        Dim frm As Form1 = StartForm1()
        Try
            Dim guesses As New List(Of String)
            ' The pages run from a character, community or home page through the tournament index
            ' to an outside site. Each is answered with Cancel, so no bookmark builds up between
            ' rounds.
            For Each url As String In {"http://lisge.com/bridatia/r/k/k1.html", "http://lisge.com/bridatia/r/c/c3.html", "http://lisge.com/bridatia/result_home.php?no=2", "http://lisge.com/bridatia/r/br/index.html", "http://enemies.example/blog-entry-171.html"}
                frm.TabControl1.SelectedTab.WebBrowser.Navigate(url)
                Assert.True(Loaded(frm.TabControl1.SelectedTab, url))
                guesses.Add(AddBookmark(frm, False)(1))
            Next
            ' The outside page matches no game path and falls to その他.
            Assert.Equal({"キャラ", "コミュ", "ホーム", "一揆", "その他"}, guesses)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CategoryBoxFiltersTheBar()
        NewFolder()
        Dim ds As New PCDatas
        ds.BookMark.AddBookMarkRow("キャラ1", "http://lisge.com/bridatia/r/k/k1.html", "キャラ", 1)
        ds.BookMark.AddBookMarkRow("トップ", "http://lisge.com/bridatia/", "一揆", 2)
        ds.BookMark.AddBookMarkRow("キャラ2", "http://lisge.com/bridatia/r/k/k2.html", "キャラ", 3)
        ' The file is written before ShowForm1, so the bar is built from these three rows in
        ' DspOdr order.
        ds.WriteXml("draviTixData.xml")
        Dim frm As Form1 = ShowForm1()
        Try
            Assert.Equal({"キャラ1", "トップ", "キャラ2"}, Bar(frm))
            ' Setting SelectedItem alone refilters the bar; the 一揆 row drops out while the order
            ' of the others holds.
            frm.cbCategoly.SelectedItem = "キャラ"
            Assert.Equal({"キャラ1", "キャラ2"}, Bar(frm))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BookmarksPastTheBarWidthGoUnderTheOverflowItem()
        NewFolder()
        Dim ds As New PCDatas
        For i As Integer = 1 To 30
            ds.BookMark.AddBookMarkRow("ブックマーク" & i, "http://lisge.com/bridatia/r/k/k" & i & ".html", "キャラ", i)
        Next
        ds.WriteXml("draviTixData.xml")
        Dim frm As Form1 = ShowForm1()
        Try
            Dim items As ToolStripItem() = frm.MenuStrip1.Items.Cast(Of ToolStripItem).ToArray
            Dim more As ToolStripMenuItem = items.Last
            Assert.Equal(">>", more.Text)
            ' The item that crosses the limit stays on the bar; all after it go under ">>".
            Dim onBar As ToolStripItem() = items.Take(items.Length - 1).ToArray
            ' The limit is the width of Panel1 less 200, worked out the same way the bar decides
            ' when to overflow.
            Dim limit As Integer = frm.SplitContainer5.Panel1.Width - 200
            Assert.True(onBar.Sum(Function(i) i.Width) > limit)
            ' Together these show the crossing item stays on the bar: the sum exceeds the limit
            ' only once it is added.
            Assert.True(onBar.Take(onBar.Length - 1).Sum(Function(i) i.Width) <= limit)
            ' No bookmark is lost: for example, 12 items on the bar leave 18 under ">>".
            Assert.Equal(30, onBar.Length + more.DropDownItems.Count)
            ' The drop-down continues the order, so with 12 on the bar it starts at ブックマーク13.
            Assert.Equal("ブックマーク" & (onBar.Length + 1), more.DropDownItems(0).Text)

            ' A left click under ">>" opens that bookmark.
            Fire(more, "OnDropDownItemClicked", New ToolStripItemClickedEventArgs(more.DropDownItems(0)))
            Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://lisge.com/bridatia/r/k/k" & (onBar.Length + 1) & ".html"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ClickOpensABookmarkCtrlClickInANewTabRightClickDeletesIt()
        NewFolder()
        Dim ds As New PCDatas
        ds.BookMark.AddBookMarkRow("キャラ1", "http://lisge.com/bridatia/r/k/k1.html", "キャラ", 1)
        ds.BookMark.AddBookMarkRow("キャラ2", "http://lisge.com/bridatia/r/k/k2.html", "キャラ", 2)
        ds.BookMark.AddBookMarkRow("トップ", "http://lisge.com/bridatia/", "一揆", 3)
        ds.WriteXml("draviTixData.xml")
        Dim frm As Form1 = ShowForm1()
        Try
            ' The tab is kept so a later check can show that Ctrl-click left its page unchanged.
            Dim tab As WebTabPage = frm.TabControl1.SelectedTab
            ClickBar(frm, 1, MouseButtons.Left)
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/r/k/k2.html"))
            ' Two tabs means the page tab plus the "+" tab, so no tab was added by the plain
            ' click.
            Assert.Equal(2, frm.TabControl1.TabCount)

            ' Control is released in Finally so that a failed click cannot leave the key held for
            ' later tests.
            Key("down", "Control_L")
            Try
                ClickBar(frm, 0, MouseButtons.Left)
            Finally
                Key("up", "Control_L")
            End Try
            Assert.Equal(3, frm.TabControl1.TabCount)
            Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://lisge.com/bridatia/r/k/k1.html"))
            Assert.Equal("http://lisge.com/bridatia/r/k/k2.html", tab.WebBrowser.Url.AbsoluteUri)

            ' A right click asks for confirmation first; the box is answered OK so the deletion
            ' goes ahead.
            OnDialog(Of Form)(Sub(box) box.DialogResult = DialogResult.OK)
            ClickBar(frm, 1, MouseButtons.Right)
            Assert.Equal({"キャラ1", "トップ"}, Bar(frm))

            ' A new bookmark is numbered after the highest one left.
            AddBookmark(frm, True)
            ' After DspOdr 2 is deleted, 1 and 3 remain. Numbering by row count would give 3
            ' again, a duplicate, but the new row gets 4.
            Assert.Equal({1, 3, 4}, PCDatas.getInstance.BookMark.Select("", "DspOdr").Cast(Of PCDatas.BookMarkRow).Select(Function(b) b.DspOdr))
        Finally
            frm.Close()
        End Try
    End Sub
End Class
