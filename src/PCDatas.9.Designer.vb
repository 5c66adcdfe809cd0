Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PCDataRow
        Inherits Global.System.Data.DataRow
        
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ApdDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableApdData As ApdDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApdData = CType(Me.Table,ApdDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 限定() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableApdData.限定Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 '限定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.限定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableApdData.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knd() As String
            Get
                Try 
                    Return CType(Me(Me.tableApdData.KndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'Knd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.KndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enemy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableApdData.EnemyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'Enemy' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.EnemyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property All() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableApdData.AllColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'All' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.AllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpVal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableApdData.UpValColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'UpVal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.UpValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpFixVal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableApdData.UpFixValColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'UpFixVal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.UpFixValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turn() As String
            Get
                Try 
                    Return CType(Me(Me.tableApdData.TurnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ApdData' にある列 'Turn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableApdData.TurnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is限定Null() As Boolean
            Return Me.IsNull(Me.tableApdData.限定Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set限定Null()
            Me(Me.tableApdData.限定Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableApdData.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableApdData.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKndNull() As Boolean
            Return Me.IsNull(Me.tableApdData.KndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKndNull()
            Me(Me.tableApdData.KndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnemyNull() As Boolean
            Return Me.IsNull(Me.tableApdData.EnemyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnemyNull()
            Me(Me.tableApdData.EnemyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllNull() As Boolean
            Return Me.IsNull(Me.tableApdData.AllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllNull()
            Me(Me.tableApdData.AllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpValNull() As Boolean
            Return Me.IsNull(Me.tableApdData.UpValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpValNull()
            Me(Me.tableApdData.UpValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpFixValNull() As Boolean
            Return Me.IsNull(Me.tableApdData.UpFixValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpFixValNull()
            Me(Me.tableApdData.UpFixValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTurnNull() As Boolean
            Return Me.IsNull(Me.tableApdData.TurnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTurnNull()
            Me(Me.tableApdData.TurnColumn) = Global.System.Convert.DBNull
        End Sub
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
        
    End Class
    
End Class
