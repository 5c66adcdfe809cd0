Option Strict Off
Option Explicit On

Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SkillDataRow
        Inherits Global.System.Data.DataRow
        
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmbDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmbData As EmbDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmbData = CType(Me.Table,EmbDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Embryo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmbData.EmbryoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EmbData' にある列 'Embryo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbData.EmbryoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmbData.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EmbData' にある列 'Method' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbData.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lv() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEmbData.LvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EmbData' にある列 'Lv' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbData.LvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkillName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmbData.SkillNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EmbData' にある列 'SkillName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbData.SkillNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmbData.SPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EmbData' にある列 'SP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbData.SPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gift() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmbData.GiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EmbData' にある列 'Gift' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEmbData.GiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmbryoNull() As Boolean
            Return Me.IsNull(Me.tableEmbData.EmbryoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmbryoNull()
            Me(Me.tableEmbData.EmbryoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableEmbData.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableEmbData.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLvNull() As Boolean
            Return Me.IsNull(Me.tableEmbData.LvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLvNull()
            Me(Me.tableEmbData.LvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkillNameNull() As Boolean
            Return Me.IsNull(Me.tableEmbData.SkillNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkillNameNull()
            Me(Me.tableEmbData.SkillNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPNull() As Boolean
            Return Me.IsNull(Me.tableEmbData.SPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPNull()
            Me(Me.tableEmbData.SPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiftNull() As Boolean
            Return Me.IsNull(Me.tableEmbData.GiftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiftNull()
            Me(Me.tableEmbData.GiftColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ExpDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableExpData As ExpDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExpData = CType(Me.Table,ExpDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eno() As String
            Get
                Return CType(Me(Me.tableExpData.EnoColumn),String)
            End Get
            Set
                Me(Me.tableExpData.EnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knd() As String
            Get
                Return CType(Me(Me.tableExpData.KndColumn),String)
            End Get
            Set
                Me(Me.tableExpData.KndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableExpData.ExpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ExpData' にある列 'Exp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableExpData.ExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As String
            Get
                Try 
                    Return CType(Me(Me.tableExpData.NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ExpData' にある列 'Num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableExpData.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpNull() As Boolean
            Return Me.IsNull(Me.tableExpData.ExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpNull()
            Me(Me.tableExpData.ExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumNull() As Boolean
            Return Me.IsNull(Me.tableExpData.NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumNull()
            Me(Me.tableExpData.NumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ERevDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableERevData As ERevDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableERevData = CType(Me.Table,ERevDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EName() As String
            Get
                Try 
                    Return CType(Me(Me.tableERevData.ENameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'EName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.ENameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EqKnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableERevData.EqKndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'EqKnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.EqKndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableERevData.STRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'STR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.STRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableERevData.VITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'VIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.VITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableERevData.TECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'TEC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.TECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableERevData.INTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'INT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.INTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MND() As Double
            Get
                Try 
                    Return CType(Me(Me.tableERevData.MNDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'MND' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.MNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableERevData.AGIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'AGI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.AGIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableERevData.RangeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ERevData' にある列 'Range' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableERevData.RangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENameNull() As Boolean
            Return Me.IsNull(Me.tableERevData.ENameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENameNull()
            Me(Me.tableERevData.ENameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEqKndNull() As Boolean
            Return Me.IsNull(Me.tableERevData.EqKndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEqKndNull()
            Me(Me.tableERevData.EqKndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTRNull() As Boolean
            Return Me.IsNull(Me.tableERevData.STRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTRNull()
            Me(Me.tableERevData.STRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVITNull() As Boolean
            Return Me.IsNull(Me.tableERevData.VITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVITNull()
            Me(Me.tableERevData.VITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTECNull() As Boolean
            Return Me.IsNull(Me.tableERevData.TECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTECNull()
            Me(Me.tableERevData.TECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINTNull() As Boolean
            Return Me.IsNull(Me.tableERevData.INTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINTNull()
            Me(Me.tableERevData.INTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNDNull() As Boolean
            Return Me.IsNull(Me.tableERevData.MNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNDNull()
            Me(Me.tableERevData.MNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGINull() As Boolean
            Return Me.IsNull(Me.tableERevData.AGIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGINull()
            Me(Me.tableERevData.AGIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRangeNull() As Boolean
            Return Me.IsNull(Me.tableERevData.RangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRangeNull()
            Me(Me.tableERevData.RangeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BookMarkRow
        Inherits Global.System.Data.DataRow
        
        Private tableBookMark As BookMarkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBookMark = CType(Me.Table,BookMarkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableBookMark.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BookMark' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBookMark.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBookMark.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BookMark' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBookMark.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categoly() As String
            Get
                Try 
                    Return CType(Me(Me.tableBookMark.CategolyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BookMark' にある列 'Categoly' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBookMark.CategolyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DspOdr() As Integer
            Get
                Return CType(Me(Me.tableBookMark.DspOdrColumn),Integer)
            End Get
            Set
                Me(Me.tableBookMark.DspOdrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
