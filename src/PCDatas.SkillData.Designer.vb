Option Strict Off
Option Explicit On

Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SkillDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEno As Global.System.Data.DataColumn
        
        Private columnSkillName As Global.System.Data.DataColumn
        
        Private columnele As Global.System.Data.DataColumn
        
        Private columnSkillCnt As Global.System.Data.DataColumn
        
        Private columnCritical As Global.System.Data.DataColumn
        
        Private columntokusei As Global.System.Data.DataColumn
        
        Private columnkyouka As Global.System.Data.DataColumn
        
        Private columnBuff As Global.System.Data.DataColumn
        
        Private columnTBuff As Global.System.Data.DataColumn
        
        Private columnDeBuff As Global.System.Data.DataColumn
        
        Private columnTDeBuff As Global.System.Data.DataColumn
        
        Private columnDamage As Global.System.Data.DataColumn
        
        Private columnRDamage As Global.System.Data.DataColumn
        
        Private columnNDamage As Global.System.Data.DataColumn
        
        Private column耐性 As Global.System.Data.DataColumn
        
        Private column守護 As Global.System.Data.DataColumn
        
        Private columnRev As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SkillData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkillNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SkillCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CriticalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCritical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tokuseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokusei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kyoukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkyouka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TBuffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBuff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeBuffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeBuff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TDeBuffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDeBuff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RDamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRDamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 耐性Column() As Global.System.Data.DataColumn
            Get
                Return Me.column耐性
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 守護Column() As Global.System.Data.DataColumn
            Get
                Return Me.column守護
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SkillDataRow
            Get
                Return CType(Me.Rows(index),SkillDataRow)
            End Get
        End Property
        
        Public Event SkillDataRowChanging As SkillDataRowChangeEventHandler
        
        Public Event SkillDataRowChanged As SkillDataRowChangeEventHandler
        
        Public Event SkillDataRowDeleting As SkillDataRowChangeEventHandler
        
        Public Event SkillDataRowDeleted As SkillDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSkillDataRow(ByVal row As SkillDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSkillDataRow( _
                    ByVal Eno As Integer,  _
                    ByVal SkillName As String,  _
                    ByVal ele As String,  _
                    ByVal SkillCnt As Integer,  _
                    ByVal Critical As Integer,  _
                    ByVal tokusei As Boolean,  _
                    ByVal kyouka As Boolean,  _
                    ByVal Buff As String,  _
                    ByVal TBuff As String,  _
                    ByVal DeBuff As String,  _
                    ByVal TDeBuff As String,  _
                    ByVal Damage As Long,  _
                    ByVal RDamage As Double,  _
                    ByVal NDamage As Long,  _
                    ByVal 耐性 As String,  _
                    ByVal 守護 As String,  _
                    ByVal Rev As Double) As SkillDataRow
            Dim rowSkillDataRow As SkillDataRow = CType(Me.NewRow,SkillDataRow)
            Dim columnValuesArray() As Object = New Object() {Eno, SkillName, ele, SkillCnt, Critical, tokusei, kyouka, Buff, TBuff, DeBuff, TDeBuff, Damage, RDamage, NDamage, 耐性, 守護, Rev}
            rowSkillDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSkillDataRow)
            Return rowSkillDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SkillDataDataTable = CType(MyBase.Clone,SkillDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SkillDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEno = MyBase.Columns("Eno")
            Me.columnSkillName = MyBase.Columns("SkillName")
            Me.columnele = MyBase.Columns("ele")
            Me.columnSkillCnt = MyBase.Columns("SkillCnt")
            Me.columnCritical = MyBase.Columns("Critical")
            Me.columntokusei = MyBase.Columns("tokusei")
            Me.columnkyouka = MyBase.Columns("kyouka")
            Me.columnBuff = MyBase.Columns("Buff")
            Me.columnTBuff = MyBase.Columns("TBuff")
            Me.columnDeBuff = MyBase.Columns("DeBuff")
            Me.columnTDeBuff = MyBase.Columns("TDeBuff")
            Me.columnDamage = MyBase.Columns("Damage")
            Me.columnRDamage = MyBase.Columns("RDamage")
            Me.columnNDamage = MyBase.Columns("NDamage")
            Me.column耐性 = MyBase.Columns("耐性")
            Me.column守護 = MyBase.Columns("守護")
            Me.columnRev = MyBase.Columns("Rev")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEno = New Global.System.Data.DataColumn("Eno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEno)
            Me.columnSkillName = New Global.System.Data.DataColumn("SkillName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkillName)
            Me.columnele = New Global.System.Data.DataColumn("ele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele)
            Me.columnSkillCnt = New Global.System.Data.DataColumn("SkillCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkillCnt)
            Me.columnCritical = New Global.System.Data.DataColumn("Critical", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCritical)
            Me.columntokusei = New Global.System.Data.DataColumn("tokusei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokusei)
            Me.columnkyouka = New Global.System.Data.DataColumn("kyouka", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkyouka)
            Me.columnBuff = New Global.System.Data.DataColumn("Buff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuff)
            Me.columnTBuff = New Global.System.Data.DataColumn("TBuff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBuff)
            Me.columnDeBuff = New Global.System.Data.DataColumn("DeBuff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeBuff)
            Me.columnTDeBuff = New Global.System.Data.DataColumn("TDeBuff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDeBuff)
            Me.columnDamage = New Global.System.Data.DataColumn("Damage", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamage)
            Me.columnRDamage = New Global.System.Data.DataColumn("RDamage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRDamage)
            Me.columnNDamage = New Global.System.Data.DataColumn("NDamage", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDamage)
            Me.column耐性 = New Global.System.Data.DataColumn("耐性", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐性)
            Me.column守護 = New Global.System.Data.DataColumn("守護", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column守護)
            Me.columnRev = New Global.System.Data.DataColumn("Rev", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRev)
            Me.columnSkillCnt.DefaultValue = CType(1,Integer)
            Me.columntokusei.DefaultValue = CType(false,Boolean)
            Me.columnkyouka.DefaultValue = CType(false,Boolean)
            Me.columnNDamage.Caption = "Damage"
            Me.column耐性.DefaultValue = CType("",String)
            Me.column守護.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSkillDataRow() As SkillDataRow
            Return CType(Me.NewRow,SkillDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SkillDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SkillDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SkillDataRowChanged(Me, New SkillDataRowChangeEvent(CType(e.Row,SkillDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SkillDataRowChanging(Me, New SkillDataRowChangeEvent(CType(e.Row,SkillDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SkillDataRowDeleted(Me, New SkillDataRowChangeEvent(CType(e.Row,SkillDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SkillDataRowDeleting(Me, New SkillDataRowChangeEvent(CType(e.Row,SkillDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSkillDataRow(ByVal row As SkillDataRow)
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
            attribute2.FixedValue = "SkillDataDataTable"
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
    Partial Public Class SkillDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSkillData As SkillDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkillData = CType(Me.Table,SkillDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.EnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'Eno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.EnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.SkillNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'SkillName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.SkillNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ele() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.eleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'ele' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.eleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillCnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.SkillCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'SkillCnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.SkillCntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Critical() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.CriticalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'Critical' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.CriticalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tokusei() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.tokuseiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'tokusei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.tokuseiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kyouka() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.kyoukaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'kyouka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.kyoukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buff() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.BuffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'Buff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.BuffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBuff() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.TBuffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'TBuff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.TBuffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeBuff() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.DeBuffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'DeBuff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.DeBuffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TDeBuff() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.TDeBuffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'TDeBuff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.TDeBuffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Damage() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.DamageColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'Damage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.DamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RDamage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.RDamageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'RDamage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.RDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDamage() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.NDamageColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'NDamage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.NDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 耐性() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.耐性Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 '耐性' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.耐性Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守護() As String
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.守護Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 '守護' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.守護Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rev() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSkillData.RevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SkillData' にある列 'Rev' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSkillData.RevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnoNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.EnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnoNull()
            Me(Me.tableSkillData.EnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillNameNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.SkillNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillNameNull()
            Me(Me.tableSkillData.SkillNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseleNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.eleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteleNull()
            Me(Me.tableSkillData.eleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillCntNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.SkillCntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillCntNull()
            Me(Me.tableSkillData.SkillCntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriticalNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.CriticalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriticalNull()
            Me(Me.tableSkillData.CriticalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstokuseiNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.tokuseiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettokuseiNull()
            Me(Me.tableSkillData.tokuseiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskyoukaNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.kyoukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkyoukaNull()
            Me(Me.tableSkillData.kyoukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuffNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.BuffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuffNull()
            Me(Me.tableSkillData.BuffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTBuffNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.TBuffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTBuffNull()
            Me(Me.tableSkillData.TBuffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeBuffNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.DeBuffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeBuffNull()
            Me(Me.tableSkillData.DeBuffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTDeBuffNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.TDeBuffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTDeBuffNull()
            Me(Me.tableSkillData.TDeBuffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamageNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.DamageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamageNull()
            Me(Me.tableSkillData.DamageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRDamageNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.RDamageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRDamageNull()
            Me(Me.tableSkillData.RDamageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDamageNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.NDamageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDamageNull()
            Me(Me.tableSkillData.NDamageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is耐性Null() As Boolean
            Return Me.IsNull(Me.tableSkillData.耐性Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set耐性Null()
            Me(Me.tableSkillData.耐性Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is守護Null() As Boolean
            Return Me.IsNull(Me.tableSkillData.守護Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set守護Null()
            Me(Me.tableSkillData.守護Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevNull() As Boolean
            Return Me.IsNull(Me.tableSkillData.RevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevNull()
            Me(Me.tableSkillData.RevColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SkillDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SkillDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SkillDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SkillDataRow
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
    
    Public Delegate Sub SkillDataRowChangeEventHandler(ByVal sender As Object, ByVal e As SkillDataRowChangeEvent)
End Class
