' Reads a character's diary page from a WebBrowser and parses it into a PCData row, an item table
' and a skill table, keyed by day and Eno. GetPCDatas pulls the day and Eno first, then either
' rebinds the tables cached for that key or scans the page's TD cells by class name in several
' passes. A later pass can depend on an earlier one, such as the SP percentage on EMSP. A rebuilt
' copy of the page's main table is kept in a cached browser and shown in the second browser. GetEq
' is separate: it collects equipment levels for a named fighter from a battle element into a
' dictionary keyed by equipment kind.
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Partial Public Class PCDatas
    Inherits System.Data.DataSet

    ''' <summary>
    ''' The first browser supplies the page. The second is only written to, with the cached or
    ''' rebuilt table view. The dictionaries share one key format, day &amp; vbTab &amp; Eno, so for
    ''' day 12 and Eno 345 the key is "12", a tab, then "345".
    ''' </summary>
    Public Sub GetPCDatas(ByVal ndb As WebBrowser, ByRef ndb2 As WebBrowser)
        Try
            Dim ndt As New PCDataDataTable
            Dim Eqs As New List(Of String)

            Eqs.Add("STR")
            Eqs.Add("INT")
            Eqs.Add("VIT")
            Eqs.Add("MND")
            Eqs.Add("TEC")
            Eqs.Add("AGI")

            Dim EqKnds As New List(Of String)

            EqKnds.Add("Wpn")
            EqKnds.Add("Grd")
            EqKnds.Add("Acc")
            EqKnds.Add("Spc")

            Dim doc As HtmlDocument = ndb.Document

            ' Counted up before the check, so starting at -3 skips the first two Y4 cells and the
            ' third maps to Eqs(0), STR. Eqs must stay in the page's cell order.
            Dim EqK As Integer = -3
            ' Counts the cells found by the label, stat, equipment and item passes below. If it is
            ' still zero after them, the row is thrown away.
            Dim ixx As Integer = 0

            Dim ndr As PCDataRow
            ndr = ndt.NewPCDataRow()

            Dim title As String = ndb.DocumentTitle
            ' Matches text such as "Eno.345" in the title. If there are several matches, the loop
            ' keeps the last one.
            Dim mTitle As MatchCollection = System.Text.RegularExpressions.Regex.Matches(title, "(?:Eno.)(?<Eno>\d+)", System.Text.RegularExpressions.RegexOptions.IgnoreCase + System.Text.RegularExpressions.RegexOptions.Singleline)
            ndr.Eno = 0

            Dim mt As Match
            For Each mt In mTitle
                ndr.Eno = mt.Groups("Eno").Value
            Next

            ' A title with no Eno match leaves Eno at 0, and the sub returns before anything is
            ' read or cached.
            If ndr.Eno = 0 Then Exit Sub


            Dim day As Integer = 0
            Dim tn As HtmlElement

            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "Y5i" Then
                    If tn.InnerText.Contains("一揆参戦") = False Then Continue For
                    Dim sday As String = tn.InnerText.Replace("一揆参戦 ", "")
                    sday = sday.Replace("日目！ - Diary", "")
                    ' The text "一揆参戦 12日目！ - Diary" is trimmed down to "12", so day is 12. If no
                    ' Y5i cell holds the marker, day stays 0 and that 0 becomes part of the key.
                    day = Val(sday)
                    Exit For
                End If
            Next

            ' The table view cached for this key is written straight into the second browser, so
            ' nothing has to be rebuilt. Parsing still goes on below unless the row is cached too.
            If ndbList.ContainsKey(day & vbTab & ndr.Eno) Then
                ndb2.Navigate(New Uri("about:blank"))
                Dim ndoc As HtmlDocument
                ndoc = ndb2.Document.OpenNew(True)
                ndoc.Write(ndbList(day & vbTab & ndr.Eno).DocumentText)
                ndb2.Refresh()
            End If

            '2014/09/07 順位を保存してデータがすでにある場合は処理を抜ける *S
            If PCDataList.ContainsKey(day & vbTab & ndr.Eno) Then
                ' Rebinds the stored tables and hides the same stat and equipment columns as a
                ' full parse. It then exits before any parsing, which also stops PCDataList.Add
                ' below from meeting a duplicate key.
                m_dgbPCData.DataSource = PCDataList(day & vbTab & ndr.Eno)
                m_dgbItemList.DataSource = ItemListList(day & vbTab & ndr.Eno)
                m_dgbSkillList.DataSource = SkillListList(day & vbTab & ndr.Eno)
                CalcEq(PCDataList(day & vbTab & ndr.Eno), True, False, "")

                dgbPCData.Columns("MHP").Visible = False
                dgbPCData.Columns("MSP").Visible = False
                dgbPCData.Columns("STR").Visible = False
                dgbPCData.Columns("VIT").Visible = False
                dgbPCData.Columns("INT").Visible = False
                dgbPCData.Columns("MND").Visible = False
                dgbPCData.Columns("TEC").Visible = False
                dgbPCData.Columns("AGI").Visible = False
                dgbPCData.Columns("Sum").Visible = False

                dgbPCData.Columns("Wpn").Visible = False
                dgbPCData.Columns("Grd").Visible = False
                dgbPCData.Columns("Acc").Visible = False
                Exit Sub
            End If

            ' Wpn, Grd, Acc and Spc start as "", not DBNull. For these columns the strongest-item
            ' check below therefore goes through its Val comparison: Val("") is 0, so any item
            ' with a positive strength is taken.
            ndr.ApdName = ""
            ndr.Spc = ""
            ndr.SpcKnd = ""
            ndr.Acc = ""
            ndr.AccKnd = ""
            ndr.Wpn = ""
            ndr.WpnKnd = ""
            ndr.Grd = ""
            ndr.GrdKnd = ""

            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "BG1s" Then
                    If tn.InnerText = "愛称" Then
                        ' The label cell holds only the caption, and the value is in the cell
                        ' right after it.
                        ndr.Name = tn.NextSibling.InnerText

                        ixx += 1

                        Exit For
                    End If
                End If
            Next

            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "BG1s" Then
                    If tn.InnerText = "守護" Then
                        ndr.Gdn = tn.NextSibling.InnerText

                        ixx += 1

                        Exit For
                    End If
                End If
            Next


            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "Y4" Then
                    EqK += 1

                    If EqK < 0 Then Continue For
                    If EqK > Eqs.Count - 1 Then Continue For

                    ' Each stat goes into both the base column and its E-prefixed column. Y4 cells
                    ' past the sixth stat are skipped by the bound check just above.
                    ndr(Eqs(EqK)) = tn.InnerText
                    ndr("E" & Eqs(EqK)) = tn.InnerText
                    ixx += 1
                End If
            Next

            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "BG1s" Then
                    Select Case tn.InnerText
                        Case "MHP"
                            ndr("MHP") = tn.NextSibling.InnerText
                            ndr("EMHP") = tn.NextSibling.InnerText
                        Case "MSP"
                            ndr("MSP") = tn.NextSibling.InnerText
                            ndr("EMSP") = tn.NextSibling.InnerText
                        Case "CLV"
                            ndr("CLV") = tn.NextSibling.InnerText
                        Case "PSP"
                            ndr("PSP") = tn.NextSibling.InnerText
                    End Select
                    ' Counts every BG1s cell, not only the four labels matched above.
                    ixx += 1
                End If
            Next


            ' Maps an equipment column name, as given by ERevData, to that item's add-on texts. It
            ' is later joined into ApdName.
            Dim Eq As New Dictionary(Of String, List(Of String))

            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "Y3B" Then
                    ' In an item row, the Y3B cell holds the number. The cells after it hold the
                    ' name, the kind, the strength and three add-ons, in that order.
                    Dim EqKnd As String = tn.NextSibling.NextSibling.InnerText
                    Dim EqName As String = ""
                    ' One-character kinds and the two kinds 装飾 and 特殊 are looked up unchanged. Any
                    ' other two-character kind is looked up by its second character alone. Kinds
                    ' of any other length leave EqName empty.
                    Select Case EqKnd.Length
                        Case 1
                            EqName = EqKnd
                        Case 2
                            If EqKnd = "装飾" Then
                                EqName = EqKnd
                            ElseIf EqKnd = "特殊" Then
                                EqName = EqKnd
                            Else
                                EqName = EqKnd(1)
                            End If
                    End Select

                    Dim EqPar As New List(Of String)

                    ' Quotes are doubled so that a name containing an apostrophe stays valid
                    ' inside the DataTable filter expression. Each matching ERevData row names the
                    ' column that this item competes for.
                    For Each EN As ERevDataRow In ERevData.Select(String.Format("EName='{0}'", EqName.Replace("'", "''")))
                        If IsDBNull(ndr(EN.EqKnd)) = True Then
                            ndr(EN.EqKnd) = tn.NextSibling.NextSibling.NextSibling.InnerText
                            ndr(EN.EqKnd & "Knd") = EqKnd
                            EqPar.Add(tn.NextSibling.NextSibling.NextSibling.NextSibling.InnerText)
                            EqPar.Add(tn.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.InnerText)
                            EqPar.Add(tn.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.InnerText)
                            ' List.Remove drops only the first match, so three calls clear up to
                            ' three "-" placeholder add-ons.
                            EqPar.Remove("-")
                            EqPar.Remove("-")
                            EqPar.Remove("-")
                            Eq.Add(EN.EqKnd, EqPar)
                            ndr(EN.EqKnd & "Name") = tn.NextSibling.InnerText
                        ElseIf Val(ndr(EN.EqKnd)) < Val(tn.NextSibling.NextSibling.NextSibling.InnerText) Then
                            ndr(EN.EqKnd) = tn.NextSibling.NextSibling.NextSibling.InnerText
                            ndr(EN.EqKnd & "Knd") = EqKnd

                            EqPar = New List(Of String)
                            EqPar.Add(tn.NextSibling.NextSibling.NextSibling.NextSibling.InnerText)
                            EqPar.Add(tn.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.InnerText)
                            EqPar.Add(tn.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.InnerText)
                            EqPar.Remove("-")
                            EqPar.Remove("-")
                            EqPar.Remove("-")
                            ' Assigning through the indexer replaces the entry, or adds it when
                            ' the column was blanked above and never passed through Eq.Add.
                            Eq(EN.EqKnd) = EqPar
                            ndr(EN.EqKnd & "Name") = tn.NextSibling.InnerText
                        End If
                    Next
                    ixx += 1
                End If
            Next

            Dim itd As New ItemListDataTable

            ' A second pass over the same item rows fills the item list. Rows with an empty name
            ' cell are skipped.
            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "Y3B" Then
                    Dim rnd As ItemListRow
                    rnd = itd.NewItemListRow()

                    Dim No As String = tn.InnerText
                    Dim itm As String = tn.NextSibling.InnerText
                    Dim stn As String = tn.NextSibling.NextSibling.InnerText
                    Dim stv As String = tn.NextSibling.NextSibling.NextSibling.InnerText
                    Dim ap1 As String = tn.NextSibling.NextSibling.NextSibling.NextSibling.InnerText
                    Dim ap2 As String = tn.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.InnerText
                    Dim ap3 As String = tn.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.InnerText

                    If itm = "" Then
                        Continue For
                    End If

                    rnd.No = No
                    rnd.アイテム名 = itm
                    rnd.種類 = stn
                    rnd.強さ = stv
                    rnd.付加1 = ap1
                    rnd.付加2 = ap2
                    rnd.付加3 = ap3

                    itd.AddItemListRow(rnd)
                End If
            Next

            ' A run that stopped before storing the character row may have cached this key already.
            ItemListList(day & vbTab & ndr.Eno) = itd

            ' Joins the add-ons in the order Wpn, Grd, Acc, Spc, with "/" after each. Weapon
            ' add-ons A and B plus guard add-on C give "A/B/C/".
            ndr.ApdName = ""
            If Eq.ContainsKey("Wpn") Then
                For Each ep As String In Eq("Wpn")
                    ndr.ApdName = ndr.ApdName & ep & "/"
                Next
            End If
            If Eq.ContainsKey("Grd") Then
                For Each ep As String In Eq("Grd")
                    ndr.ApdName = ndr.ApdName & ep & "/"
                Next
            End If
            If Eq.ContainsKey("Acc") Then
                For Each ep As String In Eq("Acc")
                    ndr.ApdName = ndr.ApdName & ep & "/"
                Next
            End If
            If Eq.ContainsKey("Spc") Then
                For Each ep As String In Eq("Spc")
                    ndr.ApdName = ndr.ApdName & ep & "/"
                Next
            End If

            ndr.SkillList = ""
            ndr.GiftList = ""


            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "Y3" Then
                    ' Only Y3 cells with numeric text begin a skill row. The next cells hold the
                    ' name, SP, gift and GP.
                    If Not IsNumeric(tn.InnerText) Then Continue For
                    Dim Name As HtmlElement = tn.NextSibling
                    ndr.SkillList = ndr.SkillList & Name.InnerText & "/"
                    Dim Gift As HtmlElement = Name.NextSibling.NextSibling
                    ' A skill whose gift is "-" still adds its name to SkillList, but adds nothing
                    ' to GiftList.
                    If Gift.InnerText = "-" Then Continue For
                    ndr.GiftList = ndr.GiftList & Gift.InnerText & "/"
                End If
            Next

            Dim SkillTable As New SkillListDataTable
            Dim SkillTableRow As SkillListRow

            For Each tn In doc.GetElementsByTagName("TD")
                If tn.GetAttribute("className") = "Y3" Then
                    If Not IsNumeric(tn.InnerText) Then Continue For
                    SkillTableRow = SkillTable.NewSkillListRow

                    Dim SkillName As HtmlElement = tn.NextSibling
                    Dim SPInnerText As HtmlElement = SkillName.NextSibling
                    Dim Giftname As HtmlElement = SkillName.NextSibling.NextSibling
                    Dim GPInnerText As HtmlElement = SkillName.NextSibling.NextSibling.NextSibling

                    SkillTableRow.スキル名 = SkillName.InnerText
                    SkillTableRow.SP = SPInnerText.InnerText
                    SkillTableRow.ギフト = Giftname.InnerText
                    SkillTableRow.GP = GPInnerText.InnerText
                    ' This needs EMSP from the label pass above. An SP of 30 with an EMSP of 120
                    ' gives Math.Ceiling(25), which is 25.
                    SkillTableRow._SP___ = Math.Ceiling(SPInnerText.InnerText / ndr.EMSP * 100)
                    SkillTable.AddSkillListRow(SkillTableRow)
                End If
            Next

            SkillListList(day & vbTab & ndr.Eno) = SkillTable

            Dim DC As Integer = 0
            For Each tn In doc.GetElementsByTagName("IMG")
                If tn.GetAttribute("className") = "EIC" Then
                    Dim Alt As String = tn.GetAttribute("ALT")
                    ' The level text sits in the icon's parent, so "Name Lv.3" yields a Lv of "3".
                    ' DC keeps the highest level over all EIC icons.
                    tn = tn.Parent
                    Dim mLv As MatchCollection = Regex.Matches(tn.InnerText, "(?<Emb>.+)(?<Lv> Lv.\d+)", RegexOptions.IgnoreCase + RegexOptions.Singleline)
                    Dim Emb As String = ""
                    Dim Lv As String = ""
                    For Each mt In mLv
                        Emb = mt.Groups("Emb").Value
                        Lv = mt.Groups("Lv").Value.Replace(" Lv.", "")
                        Exit For
                    Next
                    If DC < Lv Then DC = Lv
                End If
            Next

            ndr.MaxEmbLv = DC

            ndr.Range = 1

            ' A page with none of the expected cells is not stored. A later call can then parse it
            ' again.
            If ixx = 0 Then
                Exit Sub
            End If

            ndr.WExp = day
            ndr.GExp = day
            ndr.AExp = day
            ndr.Num = day


            ' Once this row is stored, later calls with the same key take the cached branch above.
            ndt.AddPCDataRow(ndr)
            PCDataList.Add(day & vbTab & ndr.Eno, ndt)

            ' This browser holds a rebuilt copy of the BGB table. It is cached in ndbList for
            ' later calls on the same key.
            Dim ndbc As New WebBrowser

            If ndbList.ContainsKey(day & vbTab & ndr.Eno) = False Then
                For Each tn In doc.GetElementsByTagName("TABLE")
                    If tn.GetAttribute("className") = "BGB" Then
                        ndbc.Navigate(New Uri("about:blank"))
                        Dim tableDoc As HtmlDocument
                        tableDoc = ndbc.Document.OpenNew(True)
                        Dim OuterHTML As String = tn.OuterHtml
                        ' Each "<TD>" becomes a tab, which lets the table be split into cell
                        ' fragments and put back together.
                        OuterHTML = Replace(OuterHTML, "<TD>", vbTab)

                        Dim img2html As String = ""
                        Dim isf As Boolean = True
                        ' The first fragment, the text before any cell, is copied as is. The next
                        ' one, at ixy 0, starts a new row, and so do those at 5, 10 and so on. The
                        ' cells end up five to a row.
                        Dim ixy As Integer = -2
                        OuterHTML = OuterHTML.Replace("width=644", "")
                        For Each s As String In OuterHTML.Split(vbTab)
                            ixy += 1
                            If isf Then
                                img2html = s
                                isf = False
                            Else
                                If (ixy Mod 5) = 0 Then
                                    img2html = img2html & "</TR><TR><TD>" & s
                                Else
                                    img2html = img2html & "<TD>" & s
                                End If
                            End If
                        Next
                        ' Rewrites the relative image path to an absolute address, so that it
                        ' still resolves inside the about:blank document.
                        img2html = Replace(img2html, "../p/n.gif", "http://lisge.com/bridatia/r/p/ni.gif")
                        tableDoc.Write("<HTML><BODY>" & img2html & "</BODY></HTML>")
                        Exit For
                    End If
                Next


                ' Shows the rebuilt table. This path differs from the cached one above, which
                ' copies the stored browser's DocumentText instead.
                ndb2.Navigate(New Uri("about:blank"))
                Dim ndoc As HtmlDocument
                ndoc = ndb2.Document.OpenNew(True)

                ndoc.Write(ndbc.DocumentText)
                ndb2.Refresh()

                ndbList.Add(day & vbTab & ndr.Eno, ndbc)
                ' Drops the page reference and forces a collection once the browser is cached.
                doc = Nothing
                GC.Collect()
            End If

            ' Here the Eno is passed, while the cached branch passes an empty string.
            CalcEq(ndt, True, False, ndr.Eno)

            m_dgbPCData.DataSource = PCDataList(day & vbTab & ndr.Eno)
            m_dgbItemList.DataSource = ItemListList(day & vbTab & ndr.Eno)
            m_dgbSkillList.DataSource = SkillListList(day & vbTab & ndr.Eno)

            dgbPCData.Columns("MHP").Visible = False
            dgbPCData.Columns("MSP").Visible = False
            dgbPCData.Columns("STR").Visible = False
            dgbPCData.Columns("VIT").Visible = False
            dgbPCData.Columns("INT").Visible = False
            dgbPCData.Columns("MND").Visible = False
            dgbPCData.Columns("TEC").Visible = False
            dgbPCData.Columns("AGI").Visible = False
            dgbPCData.Columns("Sum").Visible = False

            dgbPCData.Columns("Wpn").Visible = False
            dgbPCData.Columns("Grd").Visible = False
            dgbPCData.Columns("Acc").Visible = False

            '2014/05/07 装備・基本パラメータ・一覧非表示変更 *S
            dgbPCData.Columns("Num").Visible = False

            dgbPCData.Columns("WpnName").Visible = False
            dgbPCData.Columns("GrdName").Visible = False
            dgbPCData.Columns("AccName").Visible = False
            dgbPCData.Columns("SpcName").Visible = False
            '2014/05/07 装備・基本パラメータ・一覧非表示変更 *E

            dgbItemList.Columns("No").Width = 22
            ' Item name and add-on columns fill the spare width, and the number, kind and strength
            ' columns stay narrow.
            dgbItemList.Columns("アイテム名").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dgbItemList.Columns("種類").Width = 30
            dgbItemList.Columns("強さ").Width = 25
            dgbItemList.Columns("付加1").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dgbItemList.Columns("付加2").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dgbItemList.Columns("付加3").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            dgbSkillList.Columns("SP").Width = 22
            dgbSkillList.Columns("GP").Width = 22
            dgbSkillList.Columns("SP(%)").Width = 22

            dgbSkillList.Columns("スキル名").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            dgbSkillList.Columns("ギフト").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        Catch ex As Exception
            ' Any failure ends the sub with a message box. The row is not stored, but the item or
            ' skill tables written before the failure stay cached.
            MessageBox.Show(ex.ToString)
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the name as written in the matched heading, or the input unchanged if no heading
    ''' matches. The only other output is what is added to EquipDic.
    ''' </summary>
    Public Function GetEq(ByVal Name As String, ByVal fightDiv As HtmlElement, ByVal EquipDic As Dictionary(Of String, List(Of String))) As String
        Try
            For Each element As HtmlElement In fightDiv.GetElementsByTagName("I")
                ' IタグのclassNameが記録したPC名と一致すればIタグ内を解析
                If (element.GetAttribute("className") = "W3B" Or element.GetAttribute("className") = "R3B") AndAlso element.InnerText.Contains(Name + " は以下を装備！") Then
                    ' 自分の装備に置換
                    Name = element.InnerText.Replace(" は以下を装備！", "")

                    ' The equipment text is taken from the element two siblings after the matched
                    ' heading.
                    element = element.NextSibling.NextSibling

                    ' 【種別】を特定する
                    Dim Kind As Match
                    Dim KindArray As MatchCollection
                    Dim DelData, EEKnd As String

                    ' Each match is one equipment block in full-width brackets: a short level
                    ' field, a number and three add-on fields, with "-" for an empty field.
                    Dim ETag As MatchCollection = Regex.Matches(element.InnerText, "(?<EData>（ .?. / [\d-]+ / (...?.?\d?|-) / (...?.?\d?|-) / (...?.?\d?|-) ）)", RegexOptions.IgnoreCase + RegexOptions.Singleline)

                    Dim ETagInnerText As String
                    ETagInnerText = element.InnerText

                    For Each Kind In ETag
                        ' Finds the 【kind】 marker that comes before this block. After the matched
                        ' span is removed from the working copy of the text, an identical later
                        ' block cannot be tied to the same marker again.
                        KindArray = Regex.Matches(ETagInnerText, "(?:【)(?<EEKnd>..)(?<DelData>】[^【]+" & Kind.Value & ")", RegexOptions.IgnoreCase + RegexOptions.Singleline)

                        For Each EKind As Match In KindArray

                            EEKnd = EKind.Groups.Item("EEKnd").Value
                            Dim Junp As String = Kind.Value
                            Dim StArray() As String = Junp.Split("/")
                            ' Takes the level from the first field by dropping the bracket, the
                            ' space and the trailing space. For "（ AB ", Mid(s, 3, 2) gives "AB".
                            Dim LevelP As String = Mid(StArray(0), 3, StArray(0).Length - 3)
                            Dim Param As String = StArray(1).Trim
                            DelData = EKind.Groups.Item("DelData").Value

                            ETagInnerText = ETagInnerText.Replace("【" & EEKnd & DelData, "")
                            Dim MyPC As String = ""
                            ' EEKnd
                            Select Case EEKnd
                                Case "武具"
                                    MyPC = "Wpn"
                                Case "防具"
                                    MyPC = "Grd"
                                Case "装飾"
                                    MyPC = "Acc"
                                Case "特殊"
                                    MyPC = "Spc"
                            End Select

                            '装備の辞書なし
                            If Not EquipDic.ContainsKey(EEKnd) Then
                                '作る
                                Dim list As New List(Of String)
                                ' Each kind gets its own list the first time it is seen. 特殊 gets a
                                ' list but never any entries.
                                EquipDic.Add(EEKnd, list)
                            End If

                            Select Case EEKnd
                                Case "特殊"
                                Case Else
                                    EquipDic.Item(EEKnd).Add(LevelP)
                            End Select
                        Next
                    Next
                    ' Only the first matching heading is read. Any later ones in the same element
                    ' are ignored.
                    Exit For
                End If
            Next
            Return Name
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
