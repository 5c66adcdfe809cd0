Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PCDataRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class
