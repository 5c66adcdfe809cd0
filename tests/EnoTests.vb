''' <summary>
''' Tests cbEno: which keys it accepts, how Enter and the Eno, home and community buttons open
''' pages, and the Eno history. History reads EnoHistory sorted by DspOdr, where the lowest number
''' is the newest. Entries are unique, survive a close and restart through the data file, and stop
''' at 21.
''' </summary>
Public Class EnoTests

    Private Shared Function History() As Integer()
        ' Sorting by DspOdr ascending gives newest first, because newer entries hold lower DspOdr
        ' values.
        Return PCDatas.getInstance.EnoHistory.Select("", "DspOdr").Cast(Of PCDatas.EnoHistoryRow).Select(Function(r) r.Eno).ToArray
    End Function

    <Fact>
    Public Sub EnoBoxTakesDigitsAndBackspaceOnly()
        Dim frm As Form1 = StartForm1()
        Try
            ' Handled set to True means the box refused the key.
            Dim refused = Function(c As Char)
                              Dim e As New KeyPressEventArgs(c)
                              Fire(frm.cbEno, "OnKeyPress", e)
                              Return e.Handled
                          End Function
            Assert.Equal({False, False, False, True, True}, {refused("0"c), refused("9"c), refused(ControlChars.Back), refused("a"c), refused("-"c)})
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EnoButtonsOpenTheCharacterHomeAndCommunityPagesAndKeepTheHistory()
        Dim frm As Form1 = StartForm1()
        Try
            Dim tab As WebTabPage = frm.TabControl1.SelectedTab
            frm.cbEno.Text = "1"
            Fire(frm.cbEno, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/r/k/k1.html"))
            frm.cbEno.Text = "2"
            frm.btnHome.PerformClick()
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/result_home.php?no=2"))
            frm.cbEno.Text = "3"
            frm.btnCom.PerformClick()
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/r/c/c3.html"))
            frm.cbEno.Text = "1"
            frm.btnEno.PerformClick()
            Assert.True(Loaded(tab, "http://lisge.com/bridatia/r/k/k1.html"))
            ' Newest first, no repeat; text that is no number is not kept.
            frm.cbEno.Text = "abc"
            frm.btnEno.PerformClick()
            ' Eno 1 was used again last, yet it keeps its old place at the end instead of moving
            ' to the front, and "abc" adds nothing.
            Assert.Equal({3, 2, 1}, History())

            frm.Close()
            ' The new form reads the history that Close saved, so its list and order match the one
            ' before.
            frm = ShowForm1()
            Assert.Equal(3, frm.cbEno.Items.Count)
            Assert.Equal({3, 2, 1}, History())
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HistoryLevelsOffAtTwentyOneEnos()
        Dim frm As Form1 = StartForm1()
        Try
            For eno As Integer = 1 To 25
                frm.cbEno.Text = eno.ToString
                frm.btnEno.PerformClick()
            Next
            ' Range(5, 21) reversed is 25 down to 5. The 21 newest are kept and Enos 1 to 4, the
            ' oldest, are dropped.
            Assert.Equal(Enumerable.Range(5, 21).Reverse().ToArray, History())
        Finally
            frm.Close()
        End Try
    End Sub
End Class
