Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PowerLineDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直径Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineData.直径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直径Null()
            Me(Me.tablePowerLineData.直径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is重量Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineData.重量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set重量Null()
            Me(Me.tablePowerLineData.重量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is張力_CGSNull() As Boolean
            Return Me.IsNull(Me.tablePowerLineData.張力_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set張力_CGSNull()
            Me(Me.tablePowerLineData.張力_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is張力_SINull() As Boolean
            Return Me.IsNull(Me.tablePowerLineData.張力_SIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set張力_SINull()
            Me(Me.tablePowerLineData.張力_SIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WireRopeDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireRopeData As WireRopeDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireRopeData = CType(Me.Table,WireRopeDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableWireRopeData.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableWireRopeData.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種別() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 線種() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.線種Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '線種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.線種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 径() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.径Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '径' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.径Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上層素線径() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.上層素線径Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '上層素線径' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.上層素線径Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計算断面積() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.計算断面積Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '計算断面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.計算断面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 切断荷重_SI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.切断荷重_SIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '切断荷重_SI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.切断荷重_SIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 切断荷重_CGS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.切断荷重_CGSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '切断荷重_CGS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.切断荷重_CGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 単位重量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeData.単位重量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeData' にある列 '単位重量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeData.単位重量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckExport() As Integer
            Get
                Return CType(Me(Me.tableWireRopeData.CheckExportColumn),Integer)
            End Get
            Set
                Me(Me.tableWireRopeData.CheckExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableWireRopeData.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種別Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種別Null()
            Me(Me.tableWireRopeData.種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is線種Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.線種Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set線種Null()
            Me(Me.tableWireRopeData.線種Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is径Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set径Null()
            Me(Me.tableWireRopeData.径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上層素線径Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.上層素線径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上層素線径Null()
            Me(Me.tableWireRopeData.上層素線径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計算断面積Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.計算断面積Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計算断面積Null()
            Me(Me.tableWireRopeData.計算断面積Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is切断荷重_SINull() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.切断荷重_SIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set切断荷重_SINull()
            Me(Me.tableWireRopeData.切断荷重_SIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is切断荷重_CGSNull() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.切断荷重_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set切断荷重_CGSNull()
            Me(Me.tableWireRopeData.切断荷重_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is単位重量Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeData.単位重量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set単位重量Null()
            Me(Me.tableWireRopeData.単位重量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetWireSensyuRows() As WireSensyuRow()
            If (Me.Table.ChildRelations("WireRopeData_WireSensyu") Is Nothing) Then
                Return New WireSensyuRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WireRopeData_WireSensyu")),WireSensyuRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EnsenSekouMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnsenSekouMaster As EnsenSekouMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnsenSekouMaster = CType(Me.Table,EnsenSekouMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekouMaster.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekouMaster.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouMaster.LineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouMaster' にある列 'LineName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouMaster.LineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouMaster.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouMaster' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouMaster.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckExport() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekouMaster.CheckExportColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekouMaster.CheckExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNameNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouMaster.LineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNameNull()
            Me(Me.tableEnsenSekouMaster.LineNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouMaster.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableEnsenSekouMaster.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEnsenSekouRows() As EnsenSekouRow()
            If (Me.Table.ChildRelations("EnsenSekouMaster_EnsenSekou") Is Nothing) Then
                Return New EnsenSekouRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EnsenSekouMaster_EnsenSekou")),EnsenSekouRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EnsenSekouRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnsenSekou As EnsenSekouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnsenSekou = CType(Me.Table,EnsenSekouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekou.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekou.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.NoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TettouNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.TettouNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'TettouNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.TettouNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.L1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'L1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.L2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'L2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.L3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'L3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shita1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.Shita1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'Shita1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.Shita1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shita2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.Shita2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'Shita2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.Shita2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoToNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.NoToNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'NoToNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.NoToNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'H' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property a() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'a' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property b() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'b' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekou.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekou' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekou.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnsenSekouMasterRow() As EnsenSekouMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EnsenSekouMaster_EnsenSekou")),EnsenSekouMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EnsenSekouMaster_EnsenSekou"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableEnsenSekou.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTettouNoNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.TettouNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTettouNoNull()
            Me(Me.tableEnsenSekou.TettouNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.L1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1Null()
            Me(Me.tableEnsenSekou.L1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.L2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2Null()
            Me(Me.tableEnsenSekou.L2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.L3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3Null()
            Me(Me.tableEnsenSekou.L3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShita1Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.Shita1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShita1Null()
            Me(Me.tableEnsenSekou.Shita1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShita2Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.Shita2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShita2Null()
            Me(Me.tableEnsenSekou.Shita2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoToNoNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.NoToNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoToNoNull()
            Me(Me.tableEnsenSekou.NoToNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNull()
            Me(Me.tableEnsenSekou.HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNull()
            Me(Me.tableEnsenSekou.SColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
