Imports System.IO

''' <summary>
''' Tests what Form1 loads from draviTixData.xml at start and what it writes back on Close.
''' </summary>
Public Class StartAndCloseTests

    <Fact>
    Public Sub StartReadsBookmarksAndEnoHistoryFromTheDataFile()
        Dim ds As New PCDatas
        ds.BookMark.AddBookMarkRow("キャラ一覧", "http://lisge.com/bridatia/r/k/k1.html", "キャラ", 1)
        ds.BookMark.AddBookMarkRow("ホーム", "http://lisge.com/bridatia/result_home.php?no=1", "ホーム", 2)
        ds.EnoHistory.AddEnoHistoryRow(12, 0)
        ds.EnoHistory.AddEnoHistoryRow(7, 1)
        NewFolder()
        ' The file is written after NewFolder and before ShowForm1, so the form starts with
        ' exactly these rows.
        ds.WriteXml("draviTixData.xml")

        Dim frm As Form1 = ShowForm1()
        Try
            Assert.Equal({"キャラ一覧", "ホーム"}, frm.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray)
            ' The category box starts at すべて, which is why both bookmarks show whatever their
            ' category.
            Assert.Equal("すべて", frm.cbCategoly.SelectedItem)
            Assert.Equal(2, frm.cbEno.Items.Count)
            ' The history fills the list, yet no Eno is put into the box text.
            Assert.Equal("", frm.cbEno.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CloseWritesBookmarksAndHistoryWithoutCharacterRows()
        Dim frm As Form1 = StartForm1()
        Dim data As PCDatas = PCDatas.getInstance
        data.BookMark.AddBookMarkRow("コミュ", "http://lisge.com/bridatia/r/c/c3.html", "コミュ", 1)
        data.EnoHistory.AddEnoHistoryRow(5, 0)
        Dim pc As PCDatas.PCDataRow = data.PCData.NewPCDataRow
        pc.Eno = 5
        data.PCData.AddPCDataRow(pc)
        ' The rows are added to the shared instance after start, so only Close can have written
        ' them to the file.
        frm.Close()

        ' A fresh PCDatas is used so the checks see only what the file holds.
        Dim saved As New PCDatas
        saved.ReadXml("draviTixData.xml")
        Assert.Equal("http://lisge.com/bridatia/r/c/c3.html", saved.BookMark(0).URL)
        Assert.Equal(5, saved.EnoHistory(0).Eno)
        ' The character row added above is left out of the saved file.
        Assert.Equal(0, saved.PCData.Count)
    End Sub
End Class
