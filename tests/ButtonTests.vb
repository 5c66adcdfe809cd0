Public Class ButtonTests

    Private Const Archive As String = "http://results.example/bridatia/ikkilist/ikkilist.cgi?mode=e2p&eno={0}&season=1&imgon=1&d_dy=&d_mes=&d_mn1=&d_bat=&d_dul=&d_mn2=&d_chr=&type=k&day={1}"

    ''' <summary>
    ''' Form1 started on a page of the stand-in site, once the page has loaded.
    ''' </summary>
    Private Shared Function StartOn(ByVal url As String) As Form1
        Dim frm As Form1 = StartForm1(url)
        Assert.True(Loaded(frm.TabControl1.SelectedTab, url))
        Return frm
    End Function

    ''' <summary>
    ''' Clicks the button and waits for the selected tab, a new one where expected, to load url.
    ''' </summary>
    Private Shared Sub ClickOpens(ByVal frm As Form1, ByVal button As Button, ByVal url As String, Optional ByVal newTab As Boolean = True)
        Dim tabs As Integer = frm.TabControl1.TabCount
        button.PerformClick()
        Assert.Equal(tabs + If(newTab, 1, 0), frm.TabControl1.TabCount)
        Assert.True(Loaded(frm.TabControl1.SelectedTab, New Uri(url).AbsoluteUri), url)
    End Sub

    <Fact>
    Public Sub PastResultsOpenTheArchiveOfTheBoxOrTitleEno()
        Dim frm As Form1 = StartOn("http://lisge.com/bridatia/r/k/k1.html")
        Try
            frm.cbKako.Text = "x"
            frm.btnKako.PerformClick()
            Assert.Equal("1", frm.cbEno.Text)
            Assert.Equal(0, PCDatas.getInstance.EnoHistory.Count)
            frm.cbKako.Text = "3"
            ClickOpens(frm, frm.btnKako, String.Format(Archive, 1, 3), False)
            Assert.Equal(1, PCDatas.getInstance.EnoHistory(0).Eno)
            frm.cbKako.Text = "2"
            Fire(frm.cbKako, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.True(Loaded(frm.TabControl1.SelectedTab, String.Format(Archive, 1, 2)))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MessagesOpenTheMutualPageOrTheIndex()
        Dim frm As Form1 = StartOn("http://lisge.com/bridatia/r/k/k1.html")
        Try
            frm.cbEno.Text = "2"
            ClickOpens(frm, frm.btnMes, "http://messages.example/bridatia/mes/message.cgi?resultf=1&resultt=999&eno=1&kind=1&season=1&mutual=2")
            ' The new tab shows no character: with an empty box a help message comes first.
            frm.cbEno.Text = ""
            Dim told As Boolean = False
            OnDialog(Of Form)(Sub(box)
                                  told = True
                                  box.Close()
                              End Sub)
            ClickOpens(frm, frm.btnMes, "http://messages.example/bridatia/mes/message.html")
            Assert.True(told)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AnchorButtonsJumpWithinThePageShown()
        Dim frm As Form1 = StartOn("http://lisge.com/bridatia/r/k/k1.html")
        Try
            For Each jump In {Tuple.Create(frm.btn2, "MES"), Tuple.Create(frm.btn1, "DIARY"), Tuple.Create(frm.btn3, "MAIN1"), Tuple.Create(frm.btn4, "BAT"), Tuple.Create(frm.btn5, "DUEL"), Tuple.Create(frm.btn6, "MAIN2"), Tuple.Create(frm.btn7, "DATA")}
                ClickOpens(frm, jump.Item1, "http://lisge.com/bridatia/r/k/k1.html#" & jump.Item2, False)
            Next
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EmbryoOpensTheEmbryoPageForThePagesEmbryosAndSkills()
        Dim frm As Form1 = StartOn("http://lisge.com/bridatia/r/k/k1.html")
        Try
            ' 炎精 stands twice on the page and is asked for once.
            ClickOpens(frm, frm.BtnEmb, "http://embryo.example/if/emb.html?Fil=ON&NAME=炎精 風精")
            frm.TabControl1.SelectedIndex = 0
            frm.chkEmb.Checked = True
            ClickOpens(frm, frm.BtnEmb, "http://embryo.example/if/emb.html?Fil=ON&NAME=炎精 風精&SK=斬撃 守護陣 見切り")
            ClickOpens(frm, frm.BtnEmb, "http://embryo.example/if/emb.html")
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EnemyOpensThePageOfTheAreaOrThePlain()
        Dim frm As Form1 = StartOn("http://lisge.com/bridatia/r/k/k1.html")
        Try
            ClickOpens(frm, frm.btnEnemy, "http://enemies.example/blog-entry-172.html")
            ClickOpens(frm, frm.btnEnemy, "http://enemies.example/blog-entry-171.html")
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TournamentButtonsOpenTheLastOrSecondToLastLinkOrTheIndex()
        Dim frm As Form1 = StartOn("http://lisge.com/bridatia/r/k/k1.html")
        Try
            ClickOpens(frm, frm.btnComp, "http://lisge.com/bridatia/r/br/r3_3.html")
            frm.TabControl1.SelectedIndex = 0
            ClickOpens(frm, frm.btnBefore, "http://lisge.com/bridatia/r/br/r3_2.html")
            ClickOpens(frm, frm.btnComp, "http://lisge.com/bridatia/r/br/index.html")
            ClickOpens(frm, frm.btnBefore, "http://lisge.com/bridatia/r/br/index.html")
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs 熟練取得 for the character shown, answering its question with OK.
    ''' </summary>
    Private Shared Function Proficiency(ByVal url As String) As PCDatas.PCDataRow
        Dim frm As Form1 = StartOn(url)
        Try
            Assert.True(WaitFor(Function() frm.dgbPCData.RowCount = 1))
            OnDialog(Of Form)(Sub(box) box.DialogResult = DialogResult.OK)
            frm.btnExp.PerformClick()
            Assert.True(frm.btnExp.Enabled)
            Assert.False(frm.PictureBox1.Visible)
            Return CType(frm.dgbPCData.DataSource, PCDatas.PCDataDataTable)(0)
        Finally
            frm.Close()
        End Try
    End Function

    <Fact>
    Public Sub ProficiencyCountsTheEquipmentOfEachDayAndRecalculates()
        Dim pc As PCDatas.PCDataRow = Proficiency("http://lisge.com/bridatia/r/k/k1.html")
        ' Days 1 to 4 from the archive and day 5 from the page: 剣 or 大剣 on four days, 魔盾 on
        ' three, 装飾 on three (day 1's accessory reads as 剣, as that day's weapon does); the other
        ' character's lines and 特殊 do not count.
        Assert.Equal({4, 3, 3}, {pc.WExp, pc.GExp, pc.AExp})
        ' The weapon's cap falls to 3 * 5 + 4 ^ 1.6 = 24.
        Assert.Equal("24", pc.CWpn)
    End Sub

    <Fact>
    Public Sub ProficiencyStopsAtAnArchiveDayPastTheCharactersDay()
        ' ENo.2 is on day 3; its archive for day 2 shows day 7, so only day 1 counts.
        Dim pc As PCDatas.PCDataRow = Proficiency("http://lisge.com/bridatia/r/k/k2.html")
        Assert.Equal({1, 1, 0}, {pc.WExp, pc.GExp, pc.AExp})
    End Sub
End Class
