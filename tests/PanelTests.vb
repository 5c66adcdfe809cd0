''' <summary>
''' Tests the character panel. Loading a character page fills dgbPCData, the skill and item grids
''' and the wbIcon browser. A revisited character reuses its rows, and a page with an Eno but no
''' character causes no error box. The detail dialog recalculates only on OK, and the panel buttons
''' open and collapse SplitContainer panels. The Character helper waits until the grid holds exactly
''' one row for the wanted Eno, then returns that row from the grid's bound PCDataDataTable.
''' </summary>
Public Class PanelTests

    Private Shared Function Character(ByVal frm As Form1, ByVal eno As Integer) As PCDatas.PCDataRow
        ' The Eno is checked as well as the count because the previous character's single row can
        ' still be showing after navigation.
        Assert.True(WaitFor(Function() frm.dgbPCData.RowCount = 1 AndAlso CInt(frm.dgbPCData.Rows(0).Cells("Eno").Value) = eno))
        Return CType(frm.dgbPCData.DataSource, PCDatas.PCDataDataTable)(0)
    End Function

    <Fact>
    Public Sub CharacterPageFillsTheGridsAndTheIconPanel()
        Dim frm As Form1 = StartForm1("http://lisge.com/bridatia/r/k/k1.html")
        Try
            Dim pc As PCDatas.PCDataRow = Character(frm, 1)
            ' CLV is compared as text, so it is converted with CStr before the check.
            Assert.Equal({"アルマ", "炎の守護", "12", "30"}, {pc.Name, pc.Gdn, CStr(pc.CLV), pc.PSP})
            ' Both leading Y4 cells are skipped; the stats follow in page order.
            Assert.Equal({50, 20, 40, 30, 35, 25}, {pc.STR, pc.INT, pc.VIT, pc.MND, pc.TEC, pc.AGI})
            ' 剣 is one character, 魔盾 keeps its second, 装飾 and 特殊 stay whole, 食材 matches no kind;
            ' the stronger 剣 replaces the weaker one with its add-ons.
            Assert.Equal({"剣", "40", "魔盾", "25", "装飾", "20", "特殊", "5"}, {pc.WpnKnd, pc.Wpn, pc.GrdKnd, pc.Grd, pc.AccKnd, pc.Acc, pc.SpcKnd, pc.Spc})
            Assert.Equal("攻撃/加速/鉄壁/加速/不滅/", pc.ApdName)
            Assert.Equal("不滅/鉄壁/", pc.GiftList)
            Assert.Equal("斬撃/守護陣/見切り/", pc.SkillList)
            ' Num is checked here with the experience values read from the page.
            Assert.Equal({3, 5, 5, 5, 5}, {pc.MaxEmbLv, pc.WExp, pc.GExp, pc.AExp, pc.Num})
            ' The corrected values as CalcEq makes them from the shipped data file.
            Assert.Equal({"28", "25", "20"}, {pc.CWpn, pc.CGrd, pc.CAcc})
            ' These effective values come from CalcEq applying caps, add-ons and gifts to the
            ' stats above.
            Assert.Equal({68, 32, 74, 41, 41, 46, 2250, 400}, {pc.ESTR, pc.EINT, pc.EVIT, pc.EMND, pc.ETEC, pc.EAGI, pc.EMHP, pc.EMSP})
            ' 2S is a Short literal, so Assert.Equal compares it against Range with matching
            ' types.
            Assert.Equal(2S, pc.Range)

            ' The placeholder new row is skipped so that only parsed skills are compared.
            Assert.Equal({"4", "5", "3"}, frm.dgvSkill.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("SP(%)").Value)).ToArray)
            Assert.Equal({"炎の剣", "業物", "魔法の盾", "首飾り", "秘宝", "干し肉"}, frm.dgvItem.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("アイテム名").Value)).ToArray)
            ' Seven icon cells in rows of five (after the table's own first row, left empty), the blank
            ' icon made absolute.
            Assert.True(WaitFor(Function() frm.wbIcon.DocumentText.Contains("http://lisge.com/bridatia/r/p/ni.gif")))
            ' The first TR has no TD, followed by rows of 5 and 2, which makes the seven icons.
            Assert.Equal({0, 5, 2}, frm.wbIcon.Document.GetElementsByTagName("TR").Cast(Of HtmlElement).Select(Function(tr) tr.GetElementsByTagName("TD").Count))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VisitingACharacterAgainShowsTheCachedRows()
        Dim frm As Form1 = StartForm1("http://lisge.com/bridatia/r/k/k1.html")
        Try
            Dim first As PCDatas.PCDataRow = Character(frm, 1)
            ' Navigation stays in the same tab, so the panel follows that tab's pages.
            frm.TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/k/k2.html")
            Character(frm, 2)
            frm.TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/k/k1.html")
            ' The second visit to Eno 1 shows the very same DataTable object, not a newly parsed
            ' one.
            Assert.Same(first.Table, Character(frm, 1).Table)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub APageWithAnEnoButNoCharacterCanBeOpenedAgain()
        Dim frm As Form1 = StartForm1()
        ' Error boxes of GetPCDatas are counted and answered; the page stores no row on either visit.
        Dim boxes As Integer = 0
        ' This is a WinForms Timer, so its Tick runs on the UI thread and still fires while a
        ' modal box runs its own message loop.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' OpenForms is copied with ToArray first because answering a
                                   ' box closes it and changes the collection during the loop.
                                   For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToArray
                                       boxes += 1
                                       box.DialogResult = DialogResult.OK
                                   Next
                               End Sub
        timer.Start()
        Try
            ' k3 is the page with an Eno but no character. It is visited twice, with k1 between,
            ' and the run ends on k2.
            For Each page As String In {"k3", "k1", "k3", "k2"}
                frm.TabControl1.SelectedTab.WebBrowser.Navigate("http://lisge.com/bridatia/r/k/" & page & ".html")
                Assert.True(Loaded(frm.TabControl1.SelectedTab, "http://lisge.com/bridatia/r/k/" & page & ".html"))
            Next
            Character(frm, 2)
            ' No box appeared on any visit, including the repeat of k3.
            Assert.Equal(0, boxes)
        Finally
            ' The timer is disposed before the form closes, so it stops polling.
            timer.Dispose()
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DetailDialogOkRecalculatesAndCancelDoesNot()
        Dim frm As Form1 = StartForm1("http://lisge.com/bridatia/r/k/k2.html")
        Try
            Dim pc As PCDatas.PCDataRow = Character(frm, 2)
            ' WExp is set straight on the row, and CalcEq must run before the derived values
            ' reflect it.
            pc.WExp = 3
            PCDatas.getInstance.CalcEq(pc.Table, True, False, "")
            Assert.Equal({"10", "61"}, {pc.CWpn, CStr(pc.ETEC)})
            ' Each call registers the dialog answer before the double-click, because the dialog
            ' opens from that event.
            Dim answer = Sub(ok As Boolean)
                             OnDialog(Of frmPCData)(
                                 Sub(dlg)
                                     ' The dialog grid lists field names in column 0 and values in
                                     ' column 1; the WExp row is changed to 10.
                                     dlg.dgvPCData.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "WExp").Cells(1).Value = "10"
                                     If ok Then dlg.btnOK.PerformClick() Else dlg.btnCancel.PerformClick()
                                 End Sub)
                             Fire(frm.dgbPCData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                         End Sub
            answer(False)
            ' Cancel leaves both the raw WExp and the derived ETEC as they were.
            Assert.Equal({3, 61}, {pc.WExp, pc.ETEC})
            ' WExp 10 lifts the weapon's cap from 10 to 44, so the whole 35 counts.
            answer(True)
            Assert.Equal({"35", "63"}, {pc.CWpn, CStr(pc.ETEC)})
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PanelButtonsOpenAndCloseTheirPanels()
        Dim frm As Form1 = StartForm1()
        Try
            ' The indexes are 0 for SplitContainer2.Panel2, 1 and 2 for SplitContainer3's panels,
            ' and 3 and 4 for SplitContainer4's panels.
            Dim shown = Function() {Not frm.SplitContainer2.Panel2Collapsed, Not frm.SplitContainer3.Panel1Collapsed, Not frm.SplitContainer3.Panel2Collapsed, Not frm.SplitContainer4.Panel1Collapsed, Not frm.SplitContainer4.Panel2Collapsed}
            Assert.False(shown()(0))
            frm.btnIcon.PerformClick()
            Assert.Equal({True, True, False}, shown().Take(3))
            frm.btnIcon.PerformClick()
            Assert.False(shown()(0))
            frm.btnSkill.PerformClick()
            ' Skill opens the outer panel, SplitContainer3's second side and SplitContainer4's
            ' first side.
            Assert.Equal({True, False, True, True, False}, shown())
            frm.btnItem.PerformClick()
            Assert.Equal({True, False, True, True, True}, shown())
            frm.btnSkill.PerformClick()
            ' Turning skill off leaves the item side open, and the outer panel stays shown.
            Assert.Equal({True, False, True, False, True}, shown())
            frm.btnItem.PerformClick()
            ' Closing the last inner panel also collapses the outer one.
            Assert.False(shown()(0))
            frm.btnCol.PerformClick()
            ' btnCol opens the outer panel by itself.
            Assert.True(shown()(0))
        Finally
            frm.Close()
        End Try
    End Sub
End Class
