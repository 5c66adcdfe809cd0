Option Strict Off
Option Explicit On

Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEno = New Global.System.Data.DataColumn("Eno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEno)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCLV = New Global.System.Data.DataColumn("CLV", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLV)
            Me.columnMaxEmbLv = New Global.System.Data.DataColumn("MaxEmbLv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxEmbLv)
            Me.columnWpnName = New Global.System.Data.DataColumn("WpnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWpnName)
            Me.columnGrdName = New Global.System.Data.DataColumn("GrdName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrdName)
            Me.columnAccName = New Global.System.Data.DataColumn("AccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccName)
            Me.columnSpcName = New Global.System.Data.DataColumn("SpcName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpcName)
            Me.columnWExp = New Global.System.Data.DataColumn("WExp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExp)
            Me.columnGExp = New Global.System.Data.DataColumn("GExp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGExp)
            Me.columnAExp = New Global.System.Data.DataColumn("AExp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAExp)
            Me.columnWpnKnd = New Global.System.Data.DataColumn("WpnKnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWpnKnd)
            Me.columnWpn = New Global.System.Data.DataColumn("Wpn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWpn)
            Me.columnCWpn = New Global.System.Data.DataColumn("CWpn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCWpn)
            Me.columnGrdKnd = New Global.System.Data.DataColumn("GrdKnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrdKnd)
            Me.columnGrd = New Global.System.Data.DataColumn("Grd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrd)
            Me.columnCGrd = New Global.System.Data.DataColumn("CGrd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGrd)
            Me.columnAccKnd = New Global.System.Data.DataColumn("AccKnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccKnd)
            Me.columnAcc = New Global.System.Data.DataColumn("Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc)
            Me.columnCAcc = New Global.System.Data.DataColumn("CAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAcc)
            Me.columnSpcKnd = New Global.System.Data.DataColumn("SpcKnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpcKnd)
            Me.columnSpc = New Global.System.Data.DataColumn("Spc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpc)
            Me.columnMHP = New Global.System.Data.DataColumn("MHP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMHP)
            Me.columnMSP = New Global.System.Data.DataColumn("MSP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSP)
            Me.columnPSP = New Global.System.Data.DataColumn("PSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSP)
            Me.columnSTR = New Global.System.Data.DataColumn("STR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR)
            Me.columnVIT = New Global.System.Data.DataColumn("VIT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIT)
            Me.columnTEC = New Global.System.Data.DataColumn("TEC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEC)
            Me.columnINT = New Global.System.Data.DataColumn("INT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINT)
            Me.columnMND = New Global.System.Data.DataColumn("MND", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMND)
            Me.columnAGI = New Global.System.Data.DataColumn("AGI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGI)
            Me.columnSum = New Global.System.Data.DataColumn("Sum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum)
            Me.columnEMHP = New Global.System.Data.DataColumn("EMHP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMHP)
            Me.columnEMSP = New Global.System.Data.DataColumn("EMSP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMSP)
            Me.columnESTR = New Global.System.Data.DataColumn("ESTR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTR)
            Me.columnEVIT = New Global.System.Data.DataColumn("EVIT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVIT)
            Me.columnETEC = New Global.System.Data.DataColumn("ETEC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETEC)
            Me.columnEINT = New Global.System.Data.DataColumn("EINT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEINT)
            Me.columnEMND = New Global.System.Data.DataColumn("EMND", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMND)
            Me.columnEAGI = New Global.System.Data.DataColumn("EAGI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAGI)
            Me.columnRange = New Global.System.Data.DataColumn("Range", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange)
            Me.columnGdn = New Global.System.Data.DataColumn("Gdn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGdn)
            Me.columnApdName = New Global.System.Data.DataColumn("ApdName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApdName)
            Me.columnGiftList = New Global.System.Data.DataColumn("GiftList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftList)
            Me.columnSkillList = New Global.System.Data.DataColumn("SkillList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkillList)
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEno}, true))
            Me.columnEno.AllowDBNull = false
            Me.columnEno.Unique = true
            Me.columnWpnName.AllowDBNull = false
            Me.columnWpnName.DefaultValue = CType("",String)
            Me.columnGrdName.AllowDBNull = false
            Me.columnGrdName.DefaultValue = CType("",String)
            Me.columnAccName.AllowDBNull = false
            Me.columnAccName.DefaultValue = CType("",String)
            Me.columnSpcName.AllowDBNull = false
            Me.columnSpcName.DefaultValue = CType("",String)
            Me.columnWpn.Caption = "武器"
            Me.columnGrd.Caption = "防具"
            Me.columnAcc.Caption = "装飾"
            Me.columnSpc.Caption = "特殊"
            Me.columnGiftList.DefaultValue = CType("",String)
            Me.columnSkillList.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPCDataRow() As PCDataRow
            Return CType(Me.NewRow,PCDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PCDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PCDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PCDataRowChanged(Me, New PCDataRowChangeEvent(CType(e.Row,PCDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PCDataRowChanging(Me, New PCDataRowChangeEvent(CType(e.Row,PCDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PCDataRowDeleted(Me, New PCDataRowChangeEvent(CType(e.Row,PCDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PCDataRowDeleting(Me, New PCDataRowChangeEvent(CType(e.Row,PCDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePCDataRow(ByVal row As PCDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PCDatas = New PCDatas()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PCDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PCDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablePCData As PCDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePCData = CType(Me.Table,PCDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eno() As Integer
            Get
                Return CType(Me(Me.tablePCData.EnoColumn),Integer)
            End Get
            Set
                Me(Me.tablePCData.EnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLV() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePCData.CLVColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'CLV' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.CLVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxEmbLv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.MaxEmbLvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'MaxEmbLv' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.MaxEmbLvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WpnName() As String
            Get
                Return CType(Me(Me.tablePCData.WpnNameColumn),String)
            End Get
            Set
                Me(Me.tablePCData.WpnNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrdName() As String
            Get
                Return CType(Me(Me.tablePCData.GrdNameColumn),String)
            End Get
            Set
                Me(Me.tablePCData.GrdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccName() As String
            Get
                Return CType(Me(Me.tablePCData.AccNameColumn),String)
            End Get
            Set
                Me(Me.tablePCData.AccNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpcName() As String
            Get
                Return CType(Me(Me.tablePCData.SpcNameColumn),String)
            End Get
            Set
                Me(Me.tablePCData.SpcNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WExp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.WExpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'WExp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.WExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GExp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.GExpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'GExp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.GExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AExp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.AExpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'AExp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.AExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WpnKnd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.WpnKndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'WpnKnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.WpnKndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wpn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.WpnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Wpn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.WpnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CWpn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.CWpnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'CWpn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.CWpnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrdKnd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.GrdKndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'GrdKnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.GrdKndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.GrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Grd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.GrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGrd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.CGrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'CGrd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.CGrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccKnd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.AccKndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'AccKnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.AccKndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Acc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.CAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'CAcc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.CAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpcKnd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.SpcKndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'SpcKnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.SpcKndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.SpcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Spc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.SpcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MHP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.MHPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'MHP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.MHPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.MSPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'MSP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.MSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.PSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'PSP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.PSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.STRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'STR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.STRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.VITColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'VIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.VITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.TECColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'TEC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.TECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.INTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'INT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.INTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MND() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.MNDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'MND' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.MNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.AGIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'AGI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.AGIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePCData.SumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMHP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.EMHPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'EMHP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.EMHPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMSP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.EMSPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'EMSP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.EMSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.ESTRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'ESTR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.ESTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVIT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.EVITColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'EVIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.EVITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETEC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.ETECColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'ETEC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.ETECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EINT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.EINTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'EINT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.EINTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMND() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.EMNDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'EMND' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.EMNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EAGI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.EAGIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'EAGI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.EAGIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePCData.RangeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Range' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.RangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gdn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.GdnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Gdn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.GdnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApdName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.ApdNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'ApdName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.ApdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiftList() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.GiftListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'GiftList' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.GiftListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillList() As String
            Get
                Try 
                    Return CType(Me(Me.tablePCData.SkillListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'SkillList' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.SkillListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePCData.NumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PCData' にある列 'Num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePCData.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePCData.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablePCData.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLVNull() As Boolean
            Return Me.IsNull(Me.tablePCData.CLVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLVNull()
            Me(Me.tablePCData.CLVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxEmbLvNull() As Boolean
            Return Me.IsNull(Me.tablePCData.MaxEmbLvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxEmbLvNull()
            Me(Me.tablePCData.MaxEmbLvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWExpNull() As Boolean
            Return Me.IsNull(Me.tablePCData.WExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWExpNull()
            Me(Me.tablePCData.WExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGExpNull() As Boolean
            Return Me.IsNull(Me.tablePCData.GExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGExpNull()
            Me(Me.tablePCData.GExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAExpNull() As Boolean
            Return Me.IsNull(Me.tablePCData.AExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAExpNull()
            Me(Me.tablePCData.AExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWpnKndNull() As Boolean
            Return Me.IsNull(Me.tablePCData.WpnKndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWpnKndNull()
            Me(Me.tablePCData.WpnKndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWpnNull() As Boolean
            Return Me.IsNull(Me.tablePCData.WpnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWpnNull()
            Me(Me.tablePCData.WpnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCWpnNull() As Boolean
            Return Me.IsNull(Me.tablePCData.CWpnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCWpnNull()
            Me(Me.tablePCData.CWpnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrdKndNull() As Boolean
            Return Me.IsNull(Me.tablePCData.GrdKndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrdKndNull()
            Me(Me.tablePCData.GrdKndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrdNull() As Boolean
            Return Me.IsNull(Me.tablePCData.GrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrdNull()
            Me(Me.tablePCData.GrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGrdNull() As Boolean
            Return Me.IsNull(Me.tablePCData.CGrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGrdNull()
            Me(Me.tablePCData.CGrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccKndNull() As Boolean
            Return Me.IsNull(Me.tablePCData.AccKndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccKndNull()
            Me(Me.tablePCData.AccKndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccNull() As Boolean
            Return Me.IsNull(Me.tablePCData.AccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccNull()
            Me(Me.tablePCData.AccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAccNull() As Boolean
            Return Me.IsNull(Me.tablePCData.CAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAccNull()
            Me(Me.tablePCData.CAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpcKndNull() As Boolean
            Return Me.IsNull(Me.tablePCData.SpcKndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpcKndNull()
            Me(Me.tablePCData.SpcKndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpcNull() As Boolean
            Return Me.IsNull(Me.tablePCData.SpcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpcNull()
            Me(Me.tablePCData.SpcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMHPNull() As Boolean
            Return Me.IsNull(Me.tablePCData.MHPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMHPNull()
            Me(Me.tablePCData.MHPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSPNull() As Boolean
            Return Me.IsNull(Me.tablePCData.MSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSPNull()
            Me(Me.tablePCData.MSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSPNull() As Boolean
            Return Me.IsNull(Me.tablePCData.PSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSPNull()
            Me(Me.tablePCData.PSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTRNull() As Boolean
            Return Me.IsNull(Me.tablePCData.STRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTRNull()
            Me(Me.tablePCData.STRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVITNull() As Boolean
            Return Me.IsNull(Me.tablePCData.VITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVITNull()
            Me(Me.tablePCData.VITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTECNull() As Boolean
            Return Me.IsNull(Me.tablePCData.TECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTECNull()
            Me(Me.tablePCData.TECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINTNull() As Boolean
            Return Me.IsNull(Me.tablePCData.INTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINTNull()
            Me(Me.tablePCData.INTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNDNull() As Boolean
            Return Me.IsNull(Me.tablePCData.MNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNDNull()
            Me(Me.tablePCData.MNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGINull() As Boolean
            Return Me.IsNull(Me.tablePCData.AGIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGINull()
            Me(Me.tablePCData.AGIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumNull() As Boolean
            Return Me.IsNull(Me.tablePCData.SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumNull()
            Me(Me.tablePCData.SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMHPNull() As Boolean
            Return Me.IsNull(Me.tablePCData.EMHPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMHPNull()
            Me(Me.tablePCData.EMHPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMSPNull() As Boolean
            Return Me.IsNull(Me.tablePCData.EMSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMSPNull()
            Me(Me.tablePCData.EMSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTRNull() As Boolean
            Return Me.IsNull(Me.tablePCData.ESTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTRNull()
            Me(Me.tablePCData.ESTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVITNull() As Boolean
            Return Me.IsNull(Me.tablePCData.EVITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVITNull()
            Me(Me.tablePCData.EVITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETECNull() As Boolean
            Return Me.IsNull(Me.tablePCData.ETECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETECNull()
            Me(Me.tablePCData.ETECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEINTNull() As Boolean
            Return Me.IsNull(Me.tablePCData.EINTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEINTNull()
            Me(Me.tablePCData.EINTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMNDNull() As Boolean
            Return Me.IsNull(Me.tablePCData.EMNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMNDNull()
            Me(Me.tablePCData.EMNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEAGINull() As Boolean
            Return Me.IsNull(Me.tablePCData.EAGIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEAGINull()
            Me(Me.tablePCData.EAGIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRangeNull() As Boolean
            Return Me.IsNull(Me.tablePCData.RangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRangeNull()
            Me(Me.tablePCData.RangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGdnNull() As Boolean
            Return Me.IsNull(Me.tablePCData.GdnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGdnNull()
            Me(Me.tablePCData.GdnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApdNameNull() As Boolean
            Return Me.IsNull(Me.tablePCData.ApdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApdNameNull()
            Me(Me.tablePCData.ApdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiftListNull() As Boolean
            Return Me.IsNull(Me.tablePCData.GiftListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiftListNull()
            Me(Me.tablePCData.GiftListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillListNull() As Boolean
            Return Me.IsNull(Me.tablePCData.SkillListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillListNull()
            Me(Me.tablePCData.SkillListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNull() As Boolean
            Return Me.IsNull(Me.tablePCData.NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNull()
            Me(Me.tablePCData.NumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PCDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PCDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PCDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PCDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub PCDataRowChangeEventHandler(ByVal sender As Object, ByVal e As PCDataRowChangeEvent)
End Class
