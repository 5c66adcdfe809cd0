Option Strict Off
Option Explicit On

Imports System.Text.RegularExpressions

Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    Public Function GetEq(ByVal Name As String, ByVal fightDiv As HtmlElement, ByVal EquipDic As Dictionary(Of String, List(Of String))) As String
        Try
            For Each element As HtmlElement In fightDiv.GetElementsByTagName("I")
                ' IタグのclassNameが記録したPC名と一致すればIタグ内を解析
                If (element.GetAttribute("className") = "W3B" Or element.GetAttribute("className") = "R3B") AndAlso element.InnerText.Contains(Name + " は以下を装備！") Then
                    ' 自分の装備に置換
                    Name = element.InnerText.Replace(" は以下を装備！", "")

                    element = element.NextSibling.NextSibling

                    ' 【種別】を特定する
                    Dim Kind As Match
                    Dim KindArray As MatchCollection
                    Dim DelData, EEKnd As String

                    Dim ETag As MatchCollection = Regex.Matches(element.InnerText, "(?<EData>（ .?. / [\d-]+ / (...?.?\d?|-) / (...?.?\d?|-) / (...?.?\d?|-) ）)", RegexOptions.IgnoreCase + RegexOptions.Singleline)

                    Dim ETagInnerText As String
                    ETagInnerText = element.InnerText

                    For Each Kind In ETag
                        KindArray = Regex.Matches(ETagInnerText, "(?:【)(?<EEKnd>..)(?<DelData>】[^【]+" & Kind.Value & ")", RegexOptions.IgnoreCase + RegexOptions.Singleline)

                        For Each EKind As Match In KindArray

                            EEKnd = EKind.Groups.Item("EEKnd").Value
                            Dim Junp As String = Kind.Value
                            Dim StArray() As String = Junp.Split("/")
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
                                EquipDic.Add(EEKnd, list)
                            End If

                            Select Case EEKnd
                                Case "特殊"
                                Case Else
                                    EquipDic.Item(EEKnd).Add(LevelP)
                            End Select
                        Next
                    Next
                    Exit For
                End If
            Next
            Return Name
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable,  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PCDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEno As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnCLV As Global.System.Data.DataColumn
        
        Private columnMaxEmbLv As Global.System.Data.DataColumn
        
        Private columnWpnName As Global.System.Data.DataColumn
        
        Private columnGrdName As Global.System.Data.DataColumn
        
        Private columnAccName As Global.System.Data.DataColumn
        
        Private columnSpcName As Global.System.Data.DataColumn
        
        Private columnWExp As Global.System.Data.DataColumn
        
        Private columnGExp As Global.System.Data.DataColumn
        
        Private columnAExp As Global.System.Data.DataColumn
        
        Private columnWpnKnd As Global.System.Data.DataColumn
        
        Private columnWpn As Global.System.Data.DataColumn
        
        Private columnCWpn As Global.System.Data.DataColumn
        
        Private columnGrdKnd As Global.System.Data.DataColumn
        
        Private columnGrd As Global.System.Data.DataColumn
        
        Private columnCGrd As Global.System.Data.DataColumn
        
        Private columnAccKnd As Global.System.Data.DataColumn
        
        Private columnAcc As Global.System.Data.DataColumn
        
        Private columnCAcc As Global.System.Data.DataColumn
        
        Private columnSpcKnd As Global.System.Data.DataColumn
        
        Private columnSpc As Global.System.Data.DataColumn
        
        Private columnMHP As Global.System.Data.DataColumn
        
        Private columnMSP As Global.System.Data.DataColumn
        
        Private columnPSP As Global.System.Data.DataColumn
        
        Private columnSTR As Global.System.Data.DataColumn
        
        Private columnVIT As Global.System.Data.DataColumn
        
        Private columnTEC As Global.System.Data.DataColumn
        
        Private columnINT As Global.System.Data.DataColumn
        
        Private columnMND As Global.System.Data.DataColumn
        
        Private columnAGI As Global.System.Data.DataColumn
        
        Private columnSum As Global.System.Data.DataColumn
        
        Private columnEMHP As Global.System.Data.DataColumn
        
        Private columnEMSP As Global.System.Data.DataColumn
        
        Private columnESTR As Global.System.Data.DataColumn
        
        Private columnEVIT As Global.System.Data.DataColumn
        
        Private columnETEC As Global.System.Data.DataColumn
        
        Private columnEINT As Global.System.Data.DataColumn
        
        Private columnEMND As Global.System.Data.DataColumn
        
        Private columnEAGI As Global.System.Data.DataColumn
        
        Private columnRange As Global.System.Data.DataColumn
        
        Private columnGdn As Global.System.Data.DataColumn
        
        Private columnApdName As Global.System.Data.DataColumn
        
        Private columnGiftList As Global.System.Data.DataColumn
        
        Private columnSkillList As Global.System.Data.DataColumn
        
        Private columnNum As Global.System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PCData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxEmbLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxEmbLv
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WpnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWpnName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrdName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpcNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpcName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WpnKndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWpnKnd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WpnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWpn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CWpnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCWpn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrdKndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrdKnd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGrd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccKndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccKnd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAcc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpcKndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpcKnd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MHPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMHP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMND
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMHPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMHP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMSP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETEC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EINTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEINT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMND
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EAGIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEAGI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GdnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGdn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApdName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiftListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiftList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkillListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PCDataRow
            Get
                Return CType(Me.Rows(index),PCDataRow)
            End Get
        End Property
        
        Public Event PCDataRowChanging As PCDataRowChangeEventHandler
        
        Public Event PCDataRowChanged As PCDataRowChangeEventHandler
        
        Public Event PCDataRowDeleting As PCDataRowChangeEventHandler
        
        Public Event PCDataRowDeleted As PCDataRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPCDataRow(ByVal row As PCDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPCDataRow( _
                    ByVal Eno As Integer,  _
                    ByVal Name As String,  _
                    ByVal CLV As Long,  _
                    ByVal MaxEmbLv As Integer,  _
                    ByVal WpnName As String,  _
                    ByVal GrdName As String,  _
                    ByVal AccName As String,  _
                    ByVal SpcName As String,  _
                    ByVal WExp As Integer,  _
                    ByVal GExp As Integer,  _
                    ByVal AExp As Integer,  _
                    ByVal WpnKnd As String,  _
                    ByVal Wpn As String,  _
                    ByVal CWpn As String,  _
                    ByVal GrdKnd As String,  _
                    ByVal Grd As String,  _
                    ByVal CGrd As String,  _
                    ByVal AccKnd As String,  _
                    ByVal Acc As String,  _
                    ByVal CAcc As String,  _
                    ByVal SpcKnd As String,  _
                    ByVal Spc As String,  _
                    ByVal MHP As Integer,  _
                    ByVal MSP As Integer,  _
                    ByVal PSP As String,  _
                    ByVal STR As Integer,  _
                    ByVal VIT As Integer,  _
                    ByVal TEC As Integer,  _
                    ByVal INT As Integer,  _
                    ByVal MND As Integer,  _
                    ByVal AGI As Integer,  _
                    ByVal Sum As Long,  _
                    ByVal EMHP As Integer,  _
                    ByVal EMSP As Integer,  _
                    ByVal ESTR As Integer,  _
                    ByVal EVIT As Integer,  _
                    ByVal ETEC As Integer,  _
                    ByVal EINT As Integer,  _
                    ByVal EMND As Integer,  _
                    ByVal EAGI As Integer,  _
                    ByVal Range As Short,  _
                    ByVal Gdn As String,  _
                    ByVal ApdName As String,  _
                    ByVal GiftList As String,  _
                    ByVal SkillList As String,  _
                    ByVal Num As Integer) As PCDataRow
            Dim rowPCDataRow As PCDataRow = CType(Me.NewRow,PCDataRow)
            Dim columnValuesArray() As Object = New Object() {Eno, Name, CLV, MaxEmbLv, WpnName, GrdName, AccName, SpcName, WExp, GExp, AExp, WpnKnd, Wpn, CWpn, GrdKnd, Grd, CGrd, AccKnd, Acc, CAcc, SpcKnd, Spc, MHP, MSP, PSP, STR, VIT, TEC, INT, MND, AGI, Sum, EMHP, EMSP, ESTR, EVIT, ETEC, EINT, EMND, EAGI, Range, Gdn, ApdName, GiftList, SkillList, Num}
            rowPCDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPCDataRow)
            Return rowPCDataRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEno(ByVal Eno As Integer) As PCDataRow
            Return CType(Me.Rows.Find(New Object() {Eno}),PCDataRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PCDataDataTable = CType(MyBase.Clone,PCDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PCDataDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEno = MyBase.Columns("Eno")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCLV = MyBase.Columns("CLV")
            Me.columnMaxEmbLv = MyBase.Columns("MaxEmbLv")
            Me.columnWpnName = MyBase.Columns("WpnName")
            Me.columnGrdName = MyBase.Columns("GrdName")
            Me.columnAccName = MyBase.Columns("AccName")
            Me.columnSpcName = MyBase.Columns("SpcName")
            Me.columnWExp = MyBase.Columns("WExp")
            Me.columnGExp = MyBase.Columns("GExp")
            Me.columnAExp = MyBase.Columns("AExp")
            Me.columnWpnKnd = MyBase.Columns("WpnKnd")
            Me.columnWpn = MyBase.Columns("Wpn")
            Me.columnCWpn = MyBase.Columns("CWpn")
            Me.columnGrdKnd = MyBase.Columns("GrdKnd")
            Me.columnGrd = MyBase.Columns("Grd")
            Me.columnCGrd = MyBase.Columns("CGrd")
            Me.columnAccKnd = MyBase.Columns("AccKnd")
            Me.columnAcc = MyBase.Columns("Acc")
            Me.columnCAcc = MyBase.Columns("CAcc")
            Me.columnSpcKnd = MyBase.Columns("SpcKnd")
            Me.columnSpc = MyBase.Columns("Spc")
            Me.columnMHP = MyBase.Columns("MHP")
            Me.columnMSP = MyBase.Columns("MSP")
            Me.columnPSP = MyBase.Columns("PSP")
            Me.columnSTR = MyBase.Columns("STR")
            Me.columnVIT = MyBase.Columns("VIT")
            Me.columnTEC = MyBase.Columns("TEC")
            Me.columnINT = MyBase.Columns("INT")
            Me.columnMND = MyBase.Columns("MND")
            Me.columnAGI = MyBase.Columns("AGI")
            Me.columnSum = MyBase.Columns("Sum")
            Me.columnEMHP = MyBase.Columns("EMHP")
            Me.columnEMSP = MyBase.Columns("EMSP")
            Me.columnESTR = MyBase.Columns("ESTR")
            Me.columnEVIT = MyBase.Columns("EVIT")
            Me.columnETEC = MyBase.Columns("ETEC")
            Me.columnEINT = MyBase.Columns("EINT")
            Me.columnEMND = MyBase.Columns("EMND")
            Me.columnEAGI = MyBase.Columns("EAGI")
            Me.columnRange = MyBase.Columns("Range")
            Me.columnGdn = MyBase.Columns("Gdn")
            Me.columnApdName = MyBase.Columns("ApdName")
            Me.columnGiftList = MyBase.Columns("GiftList")
            Me.columnSkillList = MyBase.Columns("SkillList")
            Me.columnNum = MyBase.Columns("Num")
        End Sub
        
    End Class
    
End Class
