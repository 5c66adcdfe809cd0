' Runs a tabbed browser window for a web game's result pages, with a bookmark bar, an Eno history
' box and collapsible side panels for icons, skills and items. One shared PCDatas instance holds
' every table the form touches; Form1_Load reads it from draviTixData.xml and Form1_Closing writes
' it back. UpdateFav rebuilds the bookmark bar from the BookMark table and stores "URL<Tab>DspOdr"
' in each item's Tag, which the click handlers split again. Many handlers read the current tab's
' HtmlDocument by element class names and open a derived URL, often in a new tab. Most handlers
' wrap their work in Try with an empty Catch, so a failed step ends the handler and changes
' nothing visible.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Public Class Form1
    Private Const E_DATA As String = "EData.xml"
    Private Const A_DATA As String = "AData.xml"
    Private Const N_DATA As String = "NData.xml"
    Private Const PC_DATA As String = "PCData.xml"

    ''' <summary>
    ''' Every handler below reads and writes this one instance: BookMark, EnoHistory, PCData,
    ''' SkillList and ItemList are all tables on it, and the grids are bound to it in Form1_Load.
    ''' </summary>
    Private m_PCDatas As PCDatas = PCDatas.getInstance

    ''' <summary>
    ''' Win32 call that reports a key's state at call time rather than from the message queue. A
    ''' nonzero Short counts as True when the handlers test for a held Ctrl key.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short


    ''' <summary>
    ''' Startup order matters: controls are handed to the tab control before the first navigation,
    ''' the saved data is loaded before cbEno is bound to EnoHistory, and a category is selected
    ''' before UpdateFav runs.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '設定
        SplitContainer2.Panel2Collapsed = True
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        ' The tab control, its selected tab and that tab's browser each get the same icon browser,
        ' URL box and picture box, so any of them can update these shared controls.
        TabControl1.WB = wbIcon
        TabControl1.cbURL = cbURL
        TabControl1.Pic = PictureBox1
        With TabControl1.SelectedTab
            .WB = wbIcon
            .cbURL = cbURL
            .Pic = PictureBox1
            With .WebBrowser
                .WB = wbIcon
                .cbURL = cbURL
                .Pic = PictureBox1
            End With
        End With

        'コマンドライン引数　あればそれを開く
        Dim arg As String = ""
        ' Only the last argument is kept. Launched with "a b", the first tab opens "b"; with no
        ' arguments it opens the site's top page.
        For Each cmdLine As String In My.Application.CommandLineArgs()
            arg = cmdLine
        Next

        If arg.Length > 0 Then
            TabControl1.SelectedTab.WebBrowser.Navigate(arg)
        Else
            TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/")
        End If

        'DataGrid設定を行　PCデータをセット
        m_PCDatas.dgbSkillList = dgvSkill
        m_PCDatas.dgbItemList = dgvItem
        m_PCDatas.dgbPCData = dgbPCData

        'データ読み込み
        If File.Exists("draviTixData.xml") Then
            ' A missing or unreadable file is ignored, and the form starts with empty tables.
            Try
                m_PCDatas.ReadXml("draviTixData.xml")
            Catch ex As Exception
            End Try
        End If

        ' Bound to the history table and showing its Eno column. Text is cleared afterwards so
        ' that no entry looks chosen at startup.
        cbEno.DataSource = m_PCDatas.EnoHistory
        cbEno.DisplayMember = "Eno"
        cbEno.Text = ""

        ' UpdateFav exits while no category is selected, so an index is set first. Changing the
        ' index also raises cbCategoly_SelectedIndexChanged, which rebuilds the bar as well.
        cbCategoly.SelectedIndex = 0
        UpdateFav()

        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Saving on close happens in two steps: first the per-character tables are emptied, then the
    ''' whole set is written. The file therefore keeps bookmarks and Eno history but none of the
    ''' scraped character, skill or item rows. Any failure is swallowed, so the window still closes.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            '設定を保存する
            m_PCDatas.PCData.Clear()
            m_PCDatas.SkillList.Clear()
            m_PCDatas.ItemList.Clear()

            m_PCDatas.WriteXml("draviTixData.xml")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The bookmark bar decides how many items fit from the panel's width, so it is rebuilt on
    ''' every resize.
    ''' </summary>
    Private Sub Form1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Try
            UpdateFav()
        Catch ex As Exception

        End Try
    End Sub

    '****お気に入り書き込み
    Private Sub btnBookMark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBookMark.Click
        ' Adds the current page as a bookmark. The new row gets one more than the largest existing
        ' DspOdr, and a folder is guessed from the URL. The user can rename it or change the
        ' folder in frmFav before the row is added.
        Try
            Dim odr As Integer = 0
            Dim bm As PCDatas.BookMarkRow
            ' Sorting descending and taking only the first row yields the highest DspOdr. With
            ' orders 1, 4 and 2 the new row gets 5. An empty table leaves odr at 0, so the first
            ' bookmark gets 1.
            For Each tbm As PCDatas.BookMarkRow In m_PCDatas.BookMark.Select("", "DspOdr desc")
                odr = tbm.DspOdr
                Exit For
            Next
            bm = m_PCDatas.BookMark.NewBookMarkRow
            bm.Name = TabControl1.SelectedTab.WebBrowser.DocumentTitle
            ' Url is Nothing before any page has loaded; the exception that follows is caught and
            ' no bookmark is added.
            bm.URL = TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri
            bm.Categoly = "その他"
            ' Order matters: the last test matches every URL on the site, so the more specific
            ' character, community and home prefixes have to be checked before it. URLs outside
            ' the site keep the default folder.
            If bm.URL.Contains("http://lisge.com/bridatia/r/k/k") Then
                bm.Categoly = "キャラ"
            ElseIf bm.URL.Contains("http://lisge.com/bridatia/r/c/c") Then
                bm.Categoly = "コミュ"
            ElseIf bm.URL.Contains("http://lisge.com/bridatia/result_home.php?no=") Then
                bm.Categoly = "ホーム"
            ElseIf bm.URL.Contains("http://lisge.com/bridatia") Then
                bm.Categoly = "一揆"
            End If
            bm.DspOdr = odr + 1

            'お気に入りダイアログ起動
            Dim dlg As New frmFav
            dlg.FavName = bm.Name
            dlg.FavFolder = bm.Categoly
            ' Places the dialog just below the bookmark button, using the button's Top and Left
            ' values directly.
            dlg.Top = btnBookMark.Top + btnBookMark.Size.Height
            dlg.Left = btnBookMark.Left
            ' On Cancel the row is dropped before it ever reaches the table, so neither the table
            ' nor the bar changes.
            If dlg.ShowDialog() = DialogResult.OK Then
                bm.Name = dlg.FavName
                bm.Categoly = dlg.FavFolder
            Else
                dlg.Dispose()
                Exit Sub
            End If
            dlg.Dispose()

            'お気に入り追加
            m_PCDatas.BookMark.AddBookMarkRow(bm)

            'お気に入り更新
            UpdateFav()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The overflow "&gt;&gt;" item that holds bookmarks which do not fit on the bar. Declared
    ''' WithEvents so its DropDownItemClicked handler stays attached after UpdateFav replaces it
    ''' with a new instance.
    ''' </summary>
    Private WithEvents tmpitem As New ToolStripMenuItem()
    ''' <summary>
    ''' Clears the menu bar and rebuilds it from the bookmarks in the selected category, or from all
    ''' of them. Items go on the bar until their summed width passes the panel width minus 200;
    ''' after that they go into the "&gt;&gt;" drop-down.
    ''' </summary>
    Private Sub UpdateFav()
        Try
            Dim bm As PCDatas.BookMarkRow() = Nothing
            Dim flg As Boolean
            Dim szWidth As Double
            Dim tms As ToolStripMenuItem
            If cbCategoly.SelectedItem Is Nothing Then Exit Sub

            'すべてクリア
            MenuStrip1.Items.Clear()
            szWidth = 0

            '表示するブックマークを選択
            If cbCategoly.SelectedItem = "すべて" Then
                ' With no filter, Select returns the current rows in table order, so the bar
                ' follows insertion order, not DspOdr.
                bm = m_PCDatas.BookMark.Select
            Else
                ' The category text goes into the filter unescaped, so a category containing a
                ' single quote would throw and leave the bar empty.
                bm = m_PCDatas.BookMark.Select(String.Format("Categoly='{0}'", cbCategoly.SelectedItem.ToString))
            End If

            'タブ分のメニュー作成
            tmpitem = New ToolStripMenuItem
            tmpitem.Text = ">>"
            flg = False
            ' Example: with a panel 600 wide and items 120 wide, the cumulative widths go 120,
            ' 240, 360, 480. 480 is more than 400, so the fourth item still lands on the bar, ">>"
            ' is added, and every later bookmark goes into its drop-down.
            For Each tbm As PCDatas.BookMarkRow In bm
                tms = New ToolStripMenuItem
                ' Labels are cut to their first 14 characters, but the Tag always keeps the full
                ' URL.
                If tbm.Name.Length > 14 Then
                    tms.Text = tbm.Name.Substring(0, 14)
                Else
                    tms.Text = tbm.Name
                End If
                ' The Tag packs the URL and DspOdr, separated by a tab. Click handlers read field
                ' 0 to navigate and field 1 to find the row to delete.
                tms.Tag = tbm.URL & ControlChars.Tab & tbm.DspOdr
                If flg Then
                    tmpitem.DropDownItems.Add(tms)
                Else
                    MenuStrip1.Items.Add(tms)
                End If
                szWidth = szWidth + tms.Width
                If SplitContainer5.Panel1.Width - 200 < szWidth Then
                    MenuStrip1.Items.Add(tmpitem)
                    flg = True
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    '****ブックマークをタブ分はみ出た先はここ
    Private Sub tmpItem_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tmpitem.DropDownItemClicked
        Try
            Dim mnu As ToolStripMenuItem = sender
            Dim szWidth As Double = 0
            Dim tms As ToolStripItem = e.ClickedItem

            '←ShiftキーorCtrlキーが押されていれば、新しいタブで開く
            If (GetAsyncKeyState(Keys.LControlKey) Or GetAsyncKeyState(Keys.RControlKey)) Then
                TabControl1.NewWindow()
                TabControl1.SelectedTab.WebBrowser.Navigate(tms.Tag.ToString.Split(ControlChars.Tab)(0))
            Else
                TabControl1.SelectedTab.WebBrowser.Navigate(tms.Tag.ToString.Split(ControlChars.Tab)(0))
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks on the bar itself. It finds the clicked item by adding up item widths from
    ''' the left edge and comparing the total with the mouse X position. A right-click deletes the
    ''' bookmark after confirmation; a left-click opens it.
    ''' </summary>
    Private Sub MenuStrip1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuStrip1.Click
        Try
            Dim mnu As MenuStrip = sender
            Dim szWidth As Double = 0

            ' This cast assumes the Click event carries mouse data. If it does not, the cast
            ' throws and the click is ignored.
            Dim merea As MouseEventArgs = CType(e, MouseEventArgs)
            ' A 5-pixel start offset stands for the bar's left margin. With items 80 and 100 wide,
            ' a click at X=120 gives 5+80=85, still short, then 185, so the second item is the one
            ' clicked.
            szWidth += 5

            For Each tms As ToolStripMenuItem In mnu.Items
                szWidth += tms.Width
                If szWidth >= merea.X Then
                    ' Clicks on the ">>" item itself do nothing here; its drop-down is handled by
                    ' tmpItem_Click.
                    If tms.Text = ">>" Then
                        Exit Sub
                    End If
                    If merea.Button = Windows.Forms.MouseButtons.Right Then
                        '消去処理
                        Dim ms As DialogResult = MessageBox.Show("ブックマークを削除します", "面倒なのでこれで勘弁してください", MessageBoxButtons.OKCancel)
                        If ms <> DialogResult.OK Then Exit Sub
                        ' The row is found by the DspOdr stored in the Tag's second field. If
                        ' several rows share that order, only the first match is deleted.
                        For Each tbm As PCDatas.BookMarkRow In m_PCDatas.BookMark.Select(String.Format("DspOdr='{0}'", tms.Tag.ToString().Split(ControlChars.Tab)(1)))
                            tbm.Delete()
                            Exit For
                        Next
                        UpdateFav()
                    Else
                        '←ShiftキーorCtrlキーが押されていれば、新しいタブで開く
                        If (GetAsyncKeyState(Keys.LControlKey) Or GetAsyncKeyState(Keys.RControlKey)) Then
                            TabControl1.NewWindow()
                            TabControl1.SelectedTab.WebBrowser.Navigate(tms.Tag.ToString.Split(ControlChars.Tab)(0))
                        Else
                            TabControl1.SelectedTab.WebBrowser.Navigate(tms.Tag.ToString.Split(ControlChars.Tab)(0))
                        End If
                    End If
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    '****URL入力処理
    Private Sub cbURL_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cbURL.KeyDown
        Try
            Select Case e.KeyValue
                Case Keys.Enter
                    If cbURL.Text.Contains("http://") Or cbURL.Text.Contains("https://") Then
                        TabControl1.SelectedTab.WebBrowser.Navigate(cbURL.Text)
                    Else
                        TabControl1.SelectedTab.WebBrowser.Navigate("https://www.google.co.jp/search?q=" & Uri.EscapeDataString(cbURL.Text))
                    End If
            End Select
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' These three buttons put the Eno text into a fixed page path: character page, home page or
    ''' community page. SaveEnoHistory then records the Eno.
    ''' </summary>
    Private Sub btnEno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEno.Click
        Try
            'キャラ画面
            TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/k/k" & cbEno.Text & ".html")
            SaveEnoHistory()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click
        Try
            'キャラ画面
            TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/result_home.php?no=" & cbEno.Text)
            SaveEnoHistory()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCom.Click
        Try
            'キャラ画面
            TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/c/c" & cbEno.Text & ".html")
            SaveEnoHistory()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the two-way message view in a new tab. The viewed character's Eno comes from the page
    ''' title and the other side from cbEno.
    ''' </summary>
    Private Sub btnMes_Click(sender As Object, e As System.EventArgs) Handles btnMes.Click
        Try
            Dim TilEno As Integer = 0
            Dim title As String = TabControl1.SelectedTab.WebBrowser.DocumentTitle
            If title.Length > 0 Then
                ' The title's first space-separated token must contain "ENo.". For a title "ENo.45
                ' Name" the token becomes "45", and TilEno is 45.
                Dim Eno As String = title.Split(" ")(0)
                If Eno.Contains("ENo.") Then
                    Eno = Eno.Replace("ENo.", "")
                    If Val(Eno) > 0 Then TilEno = Val(Eno)
                End If
            End If

            ' Only when neither source gives a number does it show help and open the plain message
            ' page. If cbEno is "12" but the title has no Eno, the query is sent with
            ' eno=0&mutual=12.
            If Not (IsNumeric(cbEno.Text)) And TilEno = 0 Then
                MessageBox.Show("チェックボックスにEnoを入れて、キャラクターのページでこのボタンを押すと、相互メッセージが表示されます")
                TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://messages.example/bridatia/mes/message.html")
            Else
                TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://messages.example/bridatia/mes/message.cgi?resultf=1&resultt=999&eno=" & TilEno & "&kind=1&season=1&mutual=" & cbEno.Text)
                SaveEnoHistory()
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub cbEno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cbEno.KeyDown
        Try
            Select Case e.KeyValue
                Case Keys.Enter
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/k/k" & cbEno.Text & ".html")
                    SaveEnoHistory()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a most-recent-first history of Enos typed or used. New entries get DspOdr 0, every
    ''' older row moves up by one, and rows with the highest DspOdr are pruned once the count passes
    ''' 20.
    ''' </summary>
    Private Sub SaveEnoHistory()
        Try
            'すでにEno履歴に追加されている場合終了
            If m_PCDatas.EnoHistory.Select(String.Format("Eno='{0}'", cbEno.Text.Replace("'", "''"))).Length > 0 Then Exit Sub
            ' Non-numeric or empty text fails this conversion, and the catch leaves the history
            ' unchanged.
            Dim Eno As Integer = cbEno.Text
            Dim eh As PCDatas.EnoHistoryRow
            ' Sorted by DspOdr descending, so the oldest entries come first. With 23 rows, i runs
            ' from 0 to 2 and deletes the three oldest, leaving 20 before the new row is added.
            Dim dlist As PCDatas.EnoHistoryRow() = CType(m_PCDatas.EnoHistory.Select("", "DspOdr desc"), PCDatas.EnoHistoryRow())
            '20件を超える場合古いEnoの削除
            If dlist.Length > 20 Then
                For i As Integer = 0 To dlist.Length - 21
                    dlist(i).Delete()
                Next
            End If

            'Enoの追加
            eh = m_PCDatas.EnoHistory.NewEnoHistoryRow
            eh.Eno = Eno
            eh.DspOdr = 0
            ' Select without arguments returns only current rows, so rows deleted above are not
            ' renumbered.
            For Each deh As PCDatas.EnoHistoryRow In m_PCDatas.EnoHistory.Select
                deh.DspOdr += 1
            Next
            ' Inserting at position 0 puts the new Eno first in the bound combo box, and selecting
            ' index 0 shows it there.
            m_PCDatas.EnoHistory.Rows.InsertAt(eh, 0)
            cbEno.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only digits and Backspace get through. Every other typed character, the dot included, is
    ''' swallowed by setting Handled.
    ''' </summary>
    Private Sub cbEno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cbEno.KeyPress
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            If e.KeyChar <> ControlChars.Back Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub cbCategoly_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoly.SelectedIndexChanged
        UpdateFav()
    End Sub

    ''' <summary>
    ''' Toggles the icon panel, SplitContainer3.Panel1, inside the side pane,
    ''' SplitContainer2.Panel2. If the side pane is closed, it opens with only the icon panel. If
    ''' the icon panel is the only thing showing, the whole side pane closes. Otherwise the icon
    ''' panel is flipped while the side pane stays open.
    ''' </summary>
    Private Sub btnIcon_Click(sender As System.Object, e As System.EventArgs) Handles btnIcon.Click
        If SplitContainer2.Panel2Collapsed Then
            SplitContainer2.Panel2Collapsed = False
            SplitContainer3.Panel1Collapsed = False
            SplitContainer3.Panel2Collapsed = True
        Else
            If Not SplitContainer3.Panel1Collapsed And SplitContainer3.Panel2Collapsed Then
                SplitContainer2.Panel2Collapsed = True
            Else
                SplitContainer2.Panel2Collapsed = False
            End If
            SplitContainer3.Panel1Collapsed = Not SplitContainer3.Panel1Collapsed
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the whole side pane while the inner panels keep their state.
    ''' </summary>
    Private Sub btnCol_Click(sender As System.Object, e As System.EventArgs) Handles btnCol.Click
        SplitContainer2.Panel2Collapsed = Not SplitContainer2.Panel2Collapsed
    End Sub

    ''' <summary>
    ''' Same scheme for the skill panel, SplitContainer4.Panel1, which sits under
    ''' SplitContainer3.Panel2. Pressing it with the side pane closed opens the pane with skills
    ''' only. If the skill panel is the only thing open, the side pane closes.
    ''' </summary>
    Private Sub btnSkill_Click(sender As System.Object, e As System.EventArgs) Handles btnSkill.Click
        If SplitContainer2.Panel2Collapsed Then
            SplitContainer2.Panel2Collapsed = False
            SplitContainer3.Panel1Collapsed = True
            SplitContainer3.Panel2Collapsed = False
            SplitContainer4.Panel1Collapsed = False
            SplitContainer4.Panel2Collapsed = True
        Else
            ' The lower half is hidden, so show it with skills only and leave the icon panel as it
            ' is.
            If SplitContainer3.Panel2Collapsed Then
                SplitContainer3.Panel2Collapsed = False
                SplitContainer4.Panel1Collapsed = False
                SplitContainer4.Panel2Collapsed = True
            Else
                ' Skills alone fill the lower half: hide that half, and close the side pane too if
                ' the icon panel is hidden. In any other layout, show the lower half before
                ' flipping the skill panel.
                If Not SplitContainer4.Panel1Collapsed And SplitContainer4.Panel2Collapsed Then
                    If SplitContainer3.Panel1Collapsed And Not SplitContainer3.Panel2Collapsed Then
                        SplitContainer2.Panel2Collapsed = True
                    Else
                        SplitContainer2.Panel2Collapsed = False
                    End If
                    SplitContainer3.Panel2Collapsed = True
                Else
                    SplitContainer3.Panel2Collapsed = False
                End If
                SplitContainer4.Panel1Collapsed = Not SplitContainer4.Panel1Collapsed
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirror of btnSkill_Click for the item panel, SplitContainer4.Panel2, with Panel1 and Panel2
    ''' of SplitContainer4 swapped in every test and assignment.
    ''' </summary>
    Private Sub btnItem_Click(sender As System.Object, e As System.EventArgs) Handles btnItem.Click
        If SplitContainer2.Panel2Collapsed Then
            SplitContainer2.Panel2Collapsed = False
            SplitContainer3.Panel1Collapsed = True
            SplitContainer3.Panel2Collapsed = False
            SplitContainer4.Panel2Collapsed = False
            SplitContainer4.Panel1Collapsed = True
        Else
            If SplitContainer3.Panel2Collapsed Then
                SplitContainer3.Panel2Collapsed = False
                SplitContainer4.Panel2Collapsed = False
                SplitContainer4.Panel1Collapsed = True
            Else
                If SplitContainer4.Panel1Collapsed And Not SplitContainer4.Panel2Collapsed Then
                    If SplitContainer3.Panel1Collapsed And Not SplitContainer3.Panel2Collapsed Then
                        SplitContainer2.Panel2Collapsed = True
                    Else
                        SplitContainer2.Panel2Collapsed = False
                    End If
                    SplitContainer3.Panel2Collapsed = True
                Else
                    SplitContainer3.Panel2Collapsed = False
                End If
                SplitContainer4.Panel2Collapsed = Not SplitContainer4.Panel2Collapsed
            End If

        End If
    End Sub

    ''' <summary>
    ''' The overflow point depends on this panel's width, so the bar is rebuilt whenever it changes.
    ''' </summary>
    Private Sub SplitContainer5_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitContainer5.Resize
        UpdateFav()
    End Sub

    ''' <summary>
    ''' Collects the names of the embryo icons on the current character page and opens an embryo
    ''' list filtered to them in a new tab. With chkEmb checked, proficiency names are also sent in
    ''' the SK parameter.
    ''' </summary>
    Private Sub BtnEmb_Click(sender As System.Object, e As System.EventArgs) Handles BtnEmb.Click
        Dim doc As HtmlDocument
        Try
            '一覧か所持のみか分岐
            Dim title = TabControl1.SelectedTab.WebBrowser.DocumentTitle
            '現在表示されているキャラのEnoを取ってくる
            Dim mcEno As MatchCollection = Regex.Matches(title, "(?:Eno.)(?<Eno>\d+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim Eno As Integer = 0
            For Each mEno As Match In mcEno
                Eno = mEno.Groups("Eno").Value
            Next
            '取得できない場合終了
            If Eno = 0 Then
                TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://embryo.example/if/emb.html")
                Exit Sub
            End If

            'ドキュメントの取得
            doc = TabControl1.SelectedTab.WebBrowser.Document
            '文字列連結用StringBuilder
            Dim qstr As New StringBuilder
            'ID一覧を取り出す
            Dim idlist As List(Of String) = New List(Of String)
            For Each hElm As HtmlElement In doc.GetElementsByTagName("IMG")
                ' The "className" attribute name is how this DOM exposes the HTML class. Each
                ' matching IMG's ALT text is prefixed to a name taken from its parent's text.
                If hElm.GetAttribute("className") = "EIC" Then
                    Dim Lst As String = hElm.GetAttribute("ALT")
                    hElm = hElm.Parent
                    ' The greedy .+ captures everything before the last " Lv.<digits>". If the
                    ' parent text is "Flame Lv.3" and ALT is "A", the entry is "AFlame". Without a
                    ' match only the ALT text is used.
                    Dim mcEmb As MatchCollection = Regex.Matches(hElm.InnerText, "(?<Emb>.+)(?: Lv.\d+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    Dim Emb As String = ""
                    For Each mEmb As Match In mcEmb
                        Emb = mEmb.Groups("Emb").Value
                        Exit For
                    Next
                    Emb = Lst & Emb
                    ' Icons that repeat the same ALT and name are sent only once.
                    If idlist.Contains(Emb) Then
                        Continue For
                    End If
                    idlist.Add(Emb)
                    qstr.Append(Emb)
                    qstr.Append(" ")
                End If
            Next
            ' Drops the trailing space. When no icon matched, the builder is empty and this
            ' throws, so the catch ends the click without opening a tab.
            qstr.Remove(qstr.Length - 1, 1)
            '一覧表示
            If Not chkEmb.Checked Then
                TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://embryo.example/if/emb.html?Fil=ON&NAME=" & qstr.ToString)
            Else
                '熟練度取得
                Dim strkmn As StringBuilder = New StringBuilder
                ' Y3 cells holding a number are treated as level values, and the text of the cell
                ' after each one is the proficiency name that is collected.
                For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                    If hElm.GetAttribute("className") = "Y3" Then
                        If Not IsNumeric(hElm.InnerText) Then Continue For
                        Dim helmNxt As HtmlElement = hElm.NextSibling
                        strkmn.Append(helmNxt.InnerText)
                        strkmn.Append(" ")
                    End If
                Next
                strkmn.Remove(strkmn.Length - 1, 1)

                '所持のみ
                TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://embryo.example/if/emb.html?Fil=ON&NAME=" & qstr.ToString & "&SK=" & strkmn.ToString)
            End If
        Catch ex As Exception
            'エンブリオの情報がない場合　エラー（変な形式の情報をクリックしたとき)
            Exit Sub
        Finally
            ' The Finally runs on every path, the early Exit Subs included, so the document
            ' reference is always cleared and a collection forced.
            doc = Nothing
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as BtnEmb_Click, except that it always sends both the names and the
    ''' proficiencies, as if chkEmb were checked.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Dim doc As HtmlDocument

        '一覧か所持のみか分岐
        Try
            Dim title = TabControl1.SelectedTab.WebBrowser.DocumentTitle
            '現在表示されているキャラのEnoを取ってくる
            Dim mcEno As MatchCollection = Regex.Matches(title, "(?:Eno.)(?<Eno>\d+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim Eno As Integer = 0
            For Each mEno As Match In mcEno
                Eno = mEno.Groups("Eno").Value
            Next
            '取得できない場合終了
            If Eno = 0 Then
                TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://embryo.example/if/emb.html")
                Exit Sub
            End If

            'ドキュメントの取得
            doc = TabControl1.SelectedTab.WebBrowser.Document
            '文字列連結用StringBuilder
            Dim qstr As New StringBuilder
            'ID一覧を取り出す
            Dim idlist As List(Of String) = New List(Of String)
            For Each hElm As HtmlElement In doc.GetElementsByTagName("IMG")
                If hElm.GetAttribute("className") = "EIC" Then
                    Dim Lst As String = hElm.GetAttribute("ALT")
                    hElm = hElm.Parent
                    Dim mcEmb As MatchCollection = Regex.Matches(hElm.InnerText, "(?<Emb>.+)(?: Lv.\d+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    Dim Emb As String = ""
                    For Each mEmb As Match In mcEmb
                        Emb = mEmb.Groups("Emb").Value
                        Exit For
                    Next
                    Emb = Lst & Emb
                    If idlist.Contains(Emb) Then
                        Continue For
                    End If
                    idlist.Add(Emb)
                    qstr.Append(Emb)
                    qstr.Append(" ")
                End If
            Next
            qstr.Remove(qstr.Length - 1, 1)

            '熟練度取得
            Dim strkmn As StringBuilder = New StringBuilder
            For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                If hElm.GetAttribute("className") = "Y3" Then
                    If Not IsNumeric(hElm.InnerText) Then Continue For
                    Dim helmNxt As HtmlElement = hElm.NextSibling
                    strkmn.Append(helmNxt.InnerText)
                    strkmn.Append(" ")
                End If
            Next
            strkmn.Remove(strkmn.Length - 1, 1)

            '所持のみ
            TabControl1.AddNewWebTabPage.WebBrowser.Navigate("http://embryo.example/if/emb.html?Fil=ON&NAME=" & qstr.ToString & "&SK=" & strkmn.ToString)
        Catch ex As Exception
            'エンブリオの情報がない場合　エラー（変な形式の情報をクリックしたとき)
            Exit Sub
        Finally
            doc = Nothing
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the past result for the day number in cbKako. If cbEno is empty, it is first filled
    ''' from an "ENo.N" token at the start of the page title.
    ''' </summary>
    Private Sub btnKako_Click(sender As System.Object, e As System.EventArgs) Handles btnKako.Click
        Try
            If cbEno.Text.Length = 0 Then
                Dim title = TabControl1.SelectedTab.WebBrowser.DocumentTitle
                If title.Length > 0 Then
                    Dim Eno As String = title.Split(" ")(0)
                    If Eno.Contains("ENo.") Then
                        Eno = Eno.Replace("ENo.", "")
                        If Val(Eno) > 0 Then cbEno.Text = Val(Eno)
                    End If
                End If
            End If
            '数字でなければ抜け
            If Not (IsNumeric(cbKako.Text)) Then Exit Sub

            TabControl1.SelectedTab.WebBrowser.Navigate("http://results.example/bridatia/ikkilist/ikkilist.cgi?mode=e2p&eno=" & cbEno.Text & "&season=1&imgon=1&d_dy=&d_mes=&d_mn1=&d_bat=&d_dul=&d_mn2=&d_chr=&type=k&day=" & cbKako.Text)
            SaveEnoHistory()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The numeric check runs before the key test, so the Enter navigation happens only when the
    ''' day box holds a number.
    ''' </summary>
    Private Sub cbKako_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cbKako.KeyDown
        Try
            If Not (IsNumeric(cbKako.Text)) Then Exit Sub
            Select Case e.KeyValue
                Case Keys.Enter
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://results.example/bridatia/ikkilist/ikkilist.cgi?mode=e2p&eno=" & cbEno.Text & "&season=1&imgon=1&d_dy=&d_mes=&d_mn1=&d_bat=&d_dul=&d_mn2=&d_chr=&type=k&day=" & cbKako.Text)
                    SaveEnoHistory()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Finds the bold Y5 line that announces a tournament entry and opens the last link in its
    ''' parent element in a new tab. If no such line exists, the tournament index opens instead.
    ''' </summary>
    Private Sub btnComp_Click(sender As System.Object, e As System.EventArgs) Handles btnComp.Click
        Dim cpage As WebTabPage = TabControl1.SelectedTab
        Dim doc As HtmlDocument = cpage.WebBrowser.Document
        Dim urlBridatia As String = ""
        For Each hElm As HtmlElement In doc.GetElementsByTagName("B")
            If hElm.GetAttribute("className") = "Y5" Then
                If Not hElm.InnerText.Contains("回闘技大会に出場中です！") Then Continue For
                hElm = hElm.Parent
                Dim idx As Integer = 0
                For Each ael As HtmlElement In hElm.GetElementsByTagName("A")
                    idx = idx + 1
                    ' Count is never less than idx, so this is true only on the final anchor. With
                    ' three anchors, the third anchor's href is kept.
                    If hElm.GetElementsByTagName("A").Count <= idx Then
                        urlBridatia = ael.GetAttribute("href")
                    End If
                Next
            End If
        Next
        doc = Nothing
        GC.Collect()

        TabControl1.NewWindow()
        If urlBridatia = "" Then
            TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/br/index.html")
        Else
            TabControl1.SelectedTab.WebBrowser.Navigate(urlBridatia)
        End If
    End Sub

    ''' <summary>
    ''' Same search as btnComp_Click, but it takes the second-to-last link in that element.
    ''' </summary>
    Private Sub btnBefore_Click(sender As System.Object, e As System.EventArgs) Handles btnBefore.Click
        Dim cpage As WebTabPage = TabControl1.SelectedTab
        Dim doc As HtmlDocument = cpage.WebBrowser.Document
        Dim urlBridatia As String = ""

        For Each hElm As HtmlElement In doc.GetElementsByTagName("B")
            If hElm.GetAttribute("className") = "Y5" Then
                If Not hElm.InnerText.Contains("回闘技大会に出場中です！") Then Continue For
                hElm = hElm.Parent
                Dim idx As Integer = 0
                For Each ael As HtmlElement In hElm.GetElementsByTagName("A")
                    idx = idx + 1
                    ' The first idx that meets this test is Count-1, and the loop then exits. With
                    ' three anchors that picks the second, and with a single anchor it picks that
                    ' one.
                    If hElm.GetElementsByTagName("A").Count - 1 <= idx Then
                        urlBridatia = ael.GetAttribute("href")
                        Exit For
                    End If
                Next
            End If
        Next
        doc = Nothing
        GC.Collect()

        TabControl1.NewWindow()
        If urlBridatia = "" Then
            TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/br/index.html")
        Else
            TabControl1.SelectedTab.WebBrowser.Navigate(urlBridatia)
        End If
    End Sub

    ''' <summary>
    ''' Jumps to an in-page section: any existing #fragment is cut off the current URL, the section
    ''' name is appended, and focus goes back to the browser so keys scroll the page. btn2 to btn7
    ''' do the same for their own section names.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As System.EventArgs) Handles btn1.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#DIARY")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs) Handles btn2.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#MES")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs) Handles btn3.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#MAIN1")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    Private Sub btn4_Click(sender As System.Object, e As System.EventArgs) Handles btn4.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#BAT")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    Private Sub btn5_Click(sender As System.Object, e As System.EventArgs) Handles btn5.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#DUEL")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    Private Sub btn6_Click(sender As System.Object, e As System.EventArgs) Handles btn6.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#MAIN2")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    Private Sub btn7_Click(sender As System.Object, e As System.EventArgs) Handles btn7.Click
        If TabControl1.SelectedTab.WebBrowser Is Nothing Then Exit Sub
        If TabControl1.SelectedTab.WebBrowser.Url Is Nothing Then Exit Sub
        TabControl1.SelectedTab.WebBrowser.Navigate(TabControl1.SelectedTab.WebBrowser.Url.AbsoluteUri.Split("#")(0) & "#DATA")
        TabControl1.SelectedTab.WebBrowser.Select()
    End Sub

    ''' <summary>
    ''' Reads the area name beside the "進攻" label on the current page and opens the matching
    ''' enemy-information page in a new tab.
    ''' </summary>
    Private Sub btnEnemy_Click(sender As System.Object, e As System.EventArgs) Handles btnEnemy.Click
        Try
            'Tabの取得
            Dim cpage As WebTabPage = TabControl1.SelectedTab
            'ドキュメントの取得
            Dim doc As HtmlDocument = cpage.WebBrowser.Document
            Dim url As String = ""
            Dim area As String = ""
            'ログの取得
            For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                If hElm.GetAttribute("className") = "BG2s" Then
                    If hElm.InnerText <> "進攻" Then Continue For
                    ' If the cell text holds a two-character name between full-width brackets,
                    ' that name is used. Otherwise the whole cell text is kept and falls through
                    ' to the default page below.
                    area = hElm.NextSibling.InnerText
                    Dim mcEmb As MatchCollection = Regex.Matches(hElm.NextSibling.InnerText, "(?:［)(?<area>..)(?:］)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    For Each mEmb As Match In mcEmb
                        area = mEmb.Groups("area").Value
                        Exit For
                    Next
                    Exit For
                End If
            Next
            'Object開放
            doc = Nothing
            GC.Collect()

            '新しいタブで開く
            TabControl1.NewWindow()
            '敵情報にジャンプ
            Select Case area
                Case "平原"
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-171.html")
                Case "水辺"
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-172.html")
                Case "砂地"
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-173.html")
                Case "城内"
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-170.html")
                Case "森林"
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-174.html")
                Case "山岳"
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-175.html")
                ' Unknown or empty areas open the same page as the first case.
                Case Else
                    TabControl1.SelectedTab.WebBrowser.Navigate("http://enemies.example/blog-entry-171.html")
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works out equipment proficiency for the first row of the character grid. It counts how many
    ''' past days the character used the same weapon, armor and accessory kind as now, stores the
    ''' counts in WExp, GExp and AExp, and then reruns the equipment calculation.
    ''' </summary>
    Private Sub btnExp_Click(sender As System.Object, e As System.EventArgs) Handles btnExp.Click
        Try
            If dgbPCData.RowCount = 0 Then
                MessageBox.Show("キャラクターのデータが取得できてから押してください。")
                Exit Sub
            End If
            If MessageBox.Show("データに表示されたキャラクターの装備熟練度を取得し、戦闘データを修正します。" & vbCrLf & _
                               "この処理には10秒程かかります。", "熟練取得", MessageBoxButtons.OKCancel) = DialogResult.Cancel Then
                Exit Sub
            End If
            PictureBox1.Visible = True
            btnExp.Enabled = False

            'Pcデータを取得
            Dim pcd As PCDatas.PCDataDataTable = dgbPCData.DataSource
            Dim Eno As Integer = 0
            Dim num As Integer = 0
            Dim Chrname As String = ""
            Dim pcr As PCDatas.PCDataRow
            '一行目からデータを取得
            pcr = pcd(0)
            Eno = pcr.Eno
            num = pcr.Num
            Chrname = pcr.Name
            ' The Finally below hides the picture and re-enables the button on this exit and on
            ' exceptions.
            If Eno = 0 Then
                Exit Sub
            End If

            Dim eqflg As Boolean = False
            Dim cEq As Dictionary(Of String, List(Of String)) = New Dictionary(Of String, List(Of String))

            'キャラの日記の取得
            For i As Integer = 1 To num - 1
                'ikkilistから武器の取得
                Using Wb As New NonDispBrowser
                    Wb.NavigateAndWait("http://results.example/bridatia/ikkilist/ikkilist.cgi?mode=e2p&eno=" & Eno & "&season=1&imgon=1&d_dy=&d_mes=&d_mn1=&d_bat=&d_dul=&d_mn2=&d_chr=&type=k&day=" & i)
                    Dim doc As HtmlDocument = Wb.Document
                    Dim dnum As Integer = 0
                    ' The Y5i cell text looks like "一揆参戦 N日目！ - Diary", and removing the fixed
                    ' parts leaves N. If a page reports a day beyond Num, the loop stops and the
                    ' current page is not fetched.
                    For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                        If hElm.GetAttribute("className") = "Y5i" Then
                            If Not hElm.InnerText.Contains("一揆参戦") Then Continue For
                            Dim vl As String = hElm.InnerText.Replace("一揆参戦 ", "")
                            vl = vl.Replace("日目！ - Diary", "")
                            dnum = Val(vl)
                            Exit For
                        End If
                    Next

                    If dnum > num Then
                        eqflg = True
                        Exit For
                    End If

                    Dim chrMName As String = ""
                    ' The nickname sits in the cell next to the BG1s label cell. It is passed to
                    ' GetEq for the past-day pages, while the current page uses the stored Name.
                    For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                        If hElm.GetAttribute("className") = "BG1s" Then
                            If hElm.InnerText <> "愛称" Then Continue For
                            chrMName = hElm.NextSibling.InnerText
                            Exit For
                        End If
                    Next

                    Dim vs As Integer = 0

                    Dim lstBox As New List(Of String)
                    'bridatiaListの内容から取得
                    For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                        If hElm.GetAttribute("className") = "Y6i" Then
                            If hElm.InnerText <> "VS" Then Continue For
                            vs += 1
                            Dim nHelm As HtmlElement = hElm.Parent
                            If vs = 1 Then
                                ' Only the first "VS" cell is used. Seven levels up from its row
                                ' is the element passed to GetEq, which adds that day's equipment
                                ' to cEq.
                                nHelm = nHelm.Parent.Parent.Parent.Parent.Parent.Parent.Parent
                                m_PCDatas.GetEq(chrMName, nHelm, cEq)
                                Exit For
                            End If
                        End If
                    Next
                End Using
            Next
            If Not (eqflg) Then
                'ローカルのキャラページから取得
                'キャラの日記の取得
                Using Wb As New NonDispBrowser
                    Wb.NavigateAndWait("http://lisge.com/bridatia/r/k/k" & Eno & ".html")
                    Dim doc As HtmlDocument = Wb.Document
                    Dim dnum As Integer = 0
                    For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                        If hElm.GetAttribute("className") = "Y5i" Then
                            If Not hElm.InnerText.Contains("一揆参戦") Then Continue For
                            Dim vl As String = hElm.InnerText.Replace("一揆参戦 ", "")
                            vl = vl.Replace("日目！ - Diary", "")
                            dnum = Val(vl)
                            Exit For
                        End If
                    Next

                    Dim vs As Integer = 0

                    Dim lstBox As New List(Of String)
                    'bridatiaListの内容から取得
                    For Each hElm As HtmlElement In doc.GetElementsByTagName("TD")
                        If hElm.GetAttribute("className") = "Y6i" Then
                            If hElm.InnerText <> "VS" Then Continue For
                            vs += 1
                            Dim nHelm As HtmlElement = hElm.Parent
                            If vs = 1 Then
                                nHelm = nHelm.Parent.Parent.Parent.Parent.Parent.Parent.Parent
                                m_PCDatas.GetEq(Chrname, nHelm, cEq)
                                Exit For
                            End If
                        End If
                    Next
                End Using
            End If
            'キャラクターの熟練調子値　データを割り出す
            '{武具、防具、小物}等を武具等に変換　
            '所謂武具　とか　小物　とか
            If Not pcr.IsWpnKndNull Then
                Dim wpnExp As Integer = 0
                For Each wpn As String In cEq("武具")
                    Dim tp As String = wpn(wpn.Length - 1)
                    If pcr.WpnKnd(pcr.WpnKnd.Length - 1) = tp Then
                        wpnExp += 1
                    End If
                Next
                pcr.WExp = wpnExp
            End If
            If Not pcr.IsGrdKndNull Then
                Dim wpnExp As Integer = 0
                For Each wpn As String In cEq("防具")
                    If pcr.GrdKnd = wpn Then
                        wpnExp += 1
                    End If
                Next
                pcr.GExp = wpnExp
            End If
            If Not pcr.IsAccKndNull Then
                Dim wpnExp As Integer = 0
                For Each wpn As String In cEq("装飾")
                    If pcr.AccKnd = wpn Then
                        wpnExp += 1
                    End If
                Next
                pcr.AExp = wpnExp
            End If

            'データの再計算を行う
            m_PCDatas.CalcEq(pcd, True, False, "")

            ' Exit Sub inside Try still runs the Finally, so the picture is hidden and the button
            ' enabled again on success as well.
            Exit Sub
        Catch ex As Exception

        Finally
            'ぴくちゃを非表示にする
            PictureBox1.Visible = False
            btnExp.Enabled = True
        End Try
    End Sub

    Private Sub dgbPCData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgbPCData.CellDoubleClick
        ' A column header (row -1) holds no character.
        If e.RowIndex < 0 Then Exit Sub
        ' Opens frmPCData for the double-clicked character's Eno with the character and item
        ' tables. Equipment values are recalculated only when the dialog returns OK.
        Dim Eno As Integer = dgbPCData.Rows(e.RowIndex).Cells("Eno").Value
        'キャラクター情報を表示する
        Dim pcdetail As frmPCData
        pcdetail = New frmPCData(Eno, dgbPCData.DataSource, dgvItem.DataSource)
        If pcdetail.ShowDialog() = Windows.Forms.DialogResult.OK Then
            m_PCDatas.CalcEq(dgbPCData.DataSource, True, False, "")
        End If
        pcdetail.Dispose()
    End Sub

End Class
