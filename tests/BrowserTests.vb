''' <summary>
''' Tests how Form1 starts and navigates: with no argument the first tab opens the top page, with
''' arguments it opens the last one, and Enter in cbURL either loads a URL or searches a word. The
''' tab title arrives after loading, so the tests wait for it.
''' </summary>
Public Class BrowserTests

    <Fact>
    Public Sub StartOpensTheTopPageInTheFirstTab()
        Dim frm As Form1 = StartForm1()
        Try
            Dim tab As WebTabPage = frm.TabControl1.TabPages(0)
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/"))
            ' The title is set some time after the page loads, so a direct check could see an
            ' empty tab.
            Assert.True(WaitFor(Function() tab.Text <> ""))
            ' The trailing space is part of the expected text.
            Assert.Equal("ブリダティア 一揆 ", tab.Text)
            Assert.Equal("http://lisge.com/bridatia/", frm.cbURL.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensTheLastArgument()
        ' The "-x" before the page is passed over, so the last argument decides what opens.
        Dim frm As Form1 = StartForm1("-x", "http://lisge.com/bridatia/r/k/k1.html")
        Try
            Dim tab As WebTabPage = frm.TabControl1.TabPages(0)
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/r/k/k1.html"))
            ' The tab shows a shortened form of the title that BookmarkTests sees offered as the
            ' bookmark name.
            Assert.True(WaitFor(Function() tab.Text = "ENo.1 アルマ・"))
            Assert.Equal("http://lisge.com/bridatia/r/k/k1.html", frm.cbURL.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EnterInTheAddressBoxLoadsAUrlOrSearchesAWord()
        Dim frm As Form1 = StartForm1()
        Try
            Dim tab As WebTabPage = frm.TabControl1.TabPages(0)
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/"))
            frm.cbURL.Text = "http://lisge.com/bridatia/r/k/k1.html"
            Fire(frm.cbURL, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/r/k/k1.html"))
            Assert.True(WaitFor(Function() tab.Text = "ENo.1 アルマ・"))

            frm.cbURL.Text = "ブリダティア"
            Fire(frm.cbURL, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            ' Text that is not a URL becomes a Google search, with the word percent-encoded by
            ' Uri.EscapeDataString.
            Assert.True(Loaded(tab, "https://www.google.co.jp/search?q=" & Uri.EscapeDataString("ブリダティア")))
        Finally
            frm.Close()
        End Try
    End Sub
End Class
