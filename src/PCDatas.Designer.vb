Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PCDatas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    Private tablePCData As PCDataDataTable
    
    Private tableApdData As ApdDataDataTable
    
    Private tableSkillData As SkillDataDataTable
    
    Private tableEmbData As EmbDataDataTable
    
    Private tableExpData As ExpDataDataTable
    
    Private tableERevData As ERevDataDataTable
    
    Private tableBookMark As BookMarkDataTable
    
    Private tableEnoHistory As EnoHistoryDataTable
    
    Private tableSkillList As SkillListDataTable
    
    Private tableItemList As ItemListDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PCData")) Is Nothing) Then
                MyBase.Tables.Add(New PCDataDataTable(ds.Tables("PCData")))
            End If
            If (Not (ds.Tables("ApdData")) Is Nothing) Then
                MyBase.Tables.Add(New ApdDataDataTable(ds.Tables("ApdData")))
            End If
            If (Not (ds.Tables("SkillData")) Is Nothing) Then
                MyBase.Tables.Add(New SkillDataDataTable(ds.Tables("SkillData")))
            End If
            If (Not (ds.Tables("EmbData")) Is Nothing) Then
                MyBase.Tables.Add(New EmbDataDataTable(ds.Tables("EmbData")))
            End If
            If (Not (ds.Tables("ExpData")) Is Nothing) Then
                MyBase.Tables.Add(New ExpDataDataTable(ds.Tables("ExpData")))
            End If
            If (Not (ds.Tables("ERevData")) Is Nothing) Then
                MyBase.Tables.Add(New ERevDataDataTable(ds.Tables("ERevData")))
            End If
            If (Not (ds.Tables("BookMark")) Is Nothing) Then
                MyBase.Tables.Add(New BookMarkDataTable(ds.Tables("BookMark")))
            End If
            If (Not (ds.Tables("EnoHistory")) Is Nothing) Then
                MyBase.Tables.Add(New EnoHistoryDataTable(ds.Tables("EnoHistory")))
            End If
            If (Not (ds.Tables("SkillList")) Is Nothing) Then
                MyBase.Tables.Add(New SkillListDataTable(ds.Tables("SkillList")))
            End If
            If (Not (ds.Tables("ItemList")) Is Nothing) Then
                MyBase.Tables.Add(New ItemListDataTable(ds.Tables("ItemList")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCData() As PCDataDataTable
        Get
            Return Me.tablePCData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ApdData() As ApdDataDataTable
        Get
            Return Me.tableApdData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkillData() As SkillDataDataTable
        Get
            Return Me.tableSkillData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmbData() As EmbDataDataTable
        Get
            Return Me.tableEmbData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpData() As ExpDataDataTable
        Get
            Return Me.tableExpData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ERevData() As ERevDataDataTable
        Get
            Return Me.tableERevData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BookMark() As BookMarkDataTable
        Get
            Return Me.tableBookMark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnoHistory() As EnoHistoryDataTable
        Get
            Return Me.tableEnoHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkillList() As SkillListDataTable
        Get
            Return Me.tableSkillList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItemList() As ItemListDataTable
        Get
            Return Me.tableItemList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PCDatas = CType(MyBase.Clone,PCDatas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PCData")) Is Nothing) Then
                MyBase.Tables.Add(New PCDataDataTable(ds.Tables("PCData")))
            End If
            If (Not (ds.Tables("ApdData")) Is Nothing) Then
                MyBase.Tables.Add(New ApdDataDataTable(ds.Tables("ApdData")))
            End If
            If (Not (ds.Tables("SkillData")) Is Nothing) Then
                MyBase.Tables.Add(New SkillDataDataTable(ds.Tables("SkillData")))
            End If
            If (Not (ds.Tables("EmbData")) Is Nothing) Then
                MyBase.Tables.Add(New EmbDataDataTable(ds.Tables("EmbData")))
            End If
            If (Not (ds.Tables("ExpData")) Is Nothing) Then
                MyBase.Tables.Add(New ExpDataDataTable(ds.Tables("ExpData")))
            End If
            If (Not (ds.Tables("ERevData")) Is Nothing) Then
                MyBase.Tables.Add(New ERevDataDataTable(ds.Tables("ERevData")))
            End If
            If (Not (ds.Tables("BookMark")) Is Nothing) Then
                MyBase.Tables.Add(New BookMarkDataTable(ds.Tables("BookMark")))
            End If
            If (Not (ds.Tables("EnoHistory")) Is Nothing) Then
                MyBase.Tables.Add(New EnoHistoryDataTable(ds.Tables("EnoHistory")))
            End If
            If (Not (ds.Tables("SkillList")) Is Nothing) Then
                MyBase.Tables.Add(New SkillListDataTable(ds.Tables("SkillList")))
            End If
            If (Not (ds.Tables("ItemList")) Is Nothing) Then
                MyBase.Tables.Add(New ItemListDataTable(ds.Tables("ItemList")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePCData = CType(MyBase.Tables("PCData"),PCDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCData) Is Nothing) Then
                Me.tablePCData.InitVars
            End If
        End If
        Me.tableApdData = CType(MyBase.Tables("ApdData"),ApdDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApdData) Is Nothing) Then
                Me.tableApdData.InitVars
            End If
        End If
        Me.tableSkillData = CType(MyBase.Tables("SkillData"),SkillDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkillData) Is Nothing) Then
                Me.tableSkillData.InitVars
            End If
        End If
        Me.tableEmbData = CType(MyBase.Tables("EmbData"),EmbDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmbData) Is Nothing) Then
                Me.tableEmbData.InitVars
            End If
        End If
        Me.tableExpData = CType(MyBase.Tables("ExpData"),ExpDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpData) Is Nothing) Then
                Me.tableExpData.InitVars
            End If
        End If
        Me.tableERevData = CType(MyBase.Tables("ERevData"),ERevDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableERevData) Is Nothing) Then
                Me.tableERevData.InitVars
            End If
        End If
        Me.tableBookMark = CType(MyBase.Tables("BookMark"),BookMarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBookMark) Is Nothing) Then
                Me.tableBookMark.InitVars
            End If
        End If
        Me.tableEnoHistory = CType(MyBase.Tables("EnoHistory"),EnoHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnoHistory) Is Nothing) Then
                Me.tableEnoHistory.InitVars
            End If
        End If
        Me.tableSkillList = CType(MyBase.Tables("SkillList"),SkillListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkillList) Is Nothing) Then
                Me.tableSkillList.InitVars
            End If
        End If
        Me.tableItemList = CType(MyBase.Tables("ItemList"),ItemListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemList) Is Nothing) Then
                Me.tableItemList.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PCDatas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PCDatas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePCData = New PCDataDataTable()
        MyBase.Tables.Add(Me.tablePCData)
        Me.tableApdData = New ApdDataDataTable()
        MyBase.Tables.Add(Me.tableApdData)
        Me.tableSkillData = New SkillDataDataTable()
        MyBase.Tables.Add(Me.tableSkillData)
        Me.tableEmbData = New EmbDataDataTable()
        MyBase.Tables.Add(Me.tableEmbData)
        Me.tableExpData = New ExpDataDataTable()
        MyBase.Tables.Add(Me.tableExpData)
        Me.tableERevData = New ERevDataDataTable()
        MyBase.Tables.Add(Me.tableERevData)
        Me.tableBookMark = New BookMarkDataTable()
        MyBase.Tables.Add(Me.tableBookMark)
        Me.tableEnoHistory = New EnoHistoryDataTable()
        MyBase.Tables.Add(Me.tableEnoHistory)
        Me.tableSkillList = New SkillListDataTable()
        MyBase.Tables.Add(Me.tableSkillList)
        Me.tableItemList = New ItemListDataTable()
        MyBase.Tables.Add(Me.tableItemList)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePCData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeApdData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSkillData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmbData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExpData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeERevData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBookMark() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnoHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSkillList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeItemList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PCDatas = New PCDatas()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Private Shared m_PCDatas As PCDatas = New PCDatas
    Public Shared Function getInstance() As PCDatas
        Return m_PCDatas
    End Function
    
    Public Property dgbPCData() As DataGridView
        Get
            Return Me.m_dgbPCData
        End Get
        Set(ByVal value As DataGridView)
            Me.m_dgbPCData = value
        End Set
    End Property
    Private m_dgbPCData As DataGridView
    
    Public Property dgbItemList() As DataGridView
        Get
            Return Me.m_dgbItemList
        End Get
        Set(ByVal value As DataGridView)
            Me.m_dgbItemList = value
        End Set
    End Property
    Private m_dgbItemList As DataGridView
    
    Public Property dgbSkillList() As DataGridView
        Get
            Return Me.m_dgbSkillList
        End Get
        Set(ByVal value As DataGridView)
            Me.m_dgbSkillList = value
        End Set
    End Property
    Private m_dgbSkillList As DataGridView

    Private ndbList As New System.Collections.Generic.Dictionary(Of String, WebBrowser)
    Private PCDataList As New System.Collections.Generic.Dictionary(Of String, PCDatas.PCDataDataTable)
    Private SkillListList As New System.Collections.Generic.Dictionary(Of String, PCDatas.SkillListDataTable)
    Private ItemListList As New System.Collections.Generic.Dictionary(Of String, PCDatas.ItemListDataTable)

End Class
