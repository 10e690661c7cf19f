Option Strict Off
Option Explicit On

Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KinsenSekouRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableKinsenSekou.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKinsenGaishiRows() As KinsenGaishiRow()
            If (Me.Table.ChildRelations("KinsenSekou_KinsenGaishi") Is Nothing) Then
                Return New KinsenGaishiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KinsenSekou_KinsenGaishi")),KinsenGaishiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKinsenCurveRows() As KinsenCurveRow()
            If (Me.Table.ChildRelations("KinsenSekou_KinsenCurve") Is Nothing) Then
                Return New KinsenCurveRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KinsenSekou_KinsenCurve")),KinsenCurveRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PowerLineImportDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablePowerLineImportData As PowerLineImportDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePowerLineImportData = CType(Me.Table,PowerLineImportDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tablePowerLineImportData.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tablePowerLineImportData.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種別() As String
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.サイズColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 'サイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.サイズColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 弾性係数_CGS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.弾性係数_CGSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '弾性係数_CGS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.弾性係数_CGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 弾性係数_SI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.弾性係数_SIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '弾性係数_SI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.弾性係数_SIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 線膨張係数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.線膨張係数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '線膨張係数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.線膨張係数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 合計断面積() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.合計断面積Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '合計断面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.合計断面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 直径() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.直径Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '直径' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.直径Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 重量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.重量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '重量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.重量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 張力_CGS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.張力_CGSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '張力_CGS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.張力_CGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 張力_SI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.張力_SIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 '張力_SI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.張力_SIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckImport() As Integer
            Get
                Return CType(Me(Me.tablePowerLineImportData.CheckImportColumn),Integer)
            End Get
            Set
                Me(Me.tablePowerLineImportData.CheckImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tablePowerLineImportData.BikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PowerLineImportData' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePowerLineImportData.BikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duplicate() As Boolean
            Get
                Return CType(Me(Me.tablePowerLineImportData.DuplicateColumn),Boolean)
            End Get
            Set
                Me(Me.tablePowerLineImportData.DuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tablePowerLineImportData.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種別Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種別Null()
            Me(Me.tablePowerLineImportData.種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsサイズNull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.サイズColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetサイズNull()
            Me(Me.tablePowerLineImportData.サイズColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is弾性係数_CGSNull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.弾性係数_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set弾性係数_CGSNull()
            Me(Me.tablePowerLineImportData.弾性係数_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is弾性係数_SINull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.弾性係数_SIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set弾性係数_SINull()
            Me(Me.tablePowerLineImportData.弾性係数_SIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is線膨張係数Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.線膨張係数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set線膨張係数Null()
            Me(Me.tablePowerLineImportData.線膨張係数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is合計断面積Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.合計断面積Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set合計断面積Null()
            Me(Me.tablePowerLineImportData.合計断面積Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直径Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.直径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直径Null()
            Me(Me.tablePowerLineImportData.直径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is重量Null() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.重量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set重量Null()
            Me(Me.tablePowerLineImportData.重量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is張力_CGSNull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.張力_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set張力_CGSNull()
            Me(Me.tablePowerLineImportData.張力_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is張力_SINull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.張力_SIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set張力_SINull()
            Me(Me.tablePowerLineImportData.張力_SIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tablePowerLineImportData.BikouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikouNull()
            Me(Me.tablePowerLineImportData.BikouColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WireRopeImportDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireRopeImportData As WireRopeImportDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireRopeImportData = CType(Me.Table,WireRopeImportDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableWireRopeImportData.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableWireRopeImportData.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種別() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 線種() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.線種Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '線種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.線種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 径() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.径Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '径' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.径Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上層素線径() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.上層素線径Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '上層素線径' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.上層素線径Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 計算断面積() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.計算断面積Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '計算断面積' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.計算断面積Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 切断荷重_SI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.切断荷重_SIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '切断荷重_SI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.切断荷重_SIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 切断荷重_CGS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.切断荷重_CGSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '切断荷重_CGS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.切断荷重_CGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 単位重量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.単位重量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 '単位重量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.単位重量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckImport() As Integer
            Get
                Return CType(Me(Me.tableWireRopeImportData.CheckImportColumn),Integer)
            End Get
            Set
                Me(Me.tableWireRopeImportData.CheckImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireRopeImportData.BikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireRopeImportData' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireRopeImportData.BikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duplicate() As Boolean
            Get
                Return CType(Me(Me.tableWireRopeImportData.DuplicateColumn),Boolean)
            End Get
            Set
                Me(Me.tableWireRopeImportData.DuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableWireRopeImportData.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種別Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種別Null()
            Me(Me.tableWireRopeImportData.種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is線種Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.線種Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set線種Null()
            Me(Me.tableWireRopeImportData.線種Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is径Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set径Null()
            Me(Me.tableWireRopeImportData.径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上層素線径Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.上層素線径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上層素線径Null()
            Me(Me.tableWireRopeImportData.上層素線径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計算断面積Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.計算断面積Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計算断面積Null()
            Me(Me.tableWireRopeImportData.計算断面積Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is切断荷重_SINull() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.切断荷重_SIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set切断荷重_SINull()
            Me(Me.tableWireRopeImportData.切断荷重_SIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is切断荷重_CGSNull() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.切断荷重_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set切断荷重_CGSNull()
            Me(Me.tableWireRopeImportData.切断荷重_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is単位重量Null() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.単位重量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set単位重量Null()
            Me(Me.tableWireRopeImportData.単位重量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tableWireRopeImportData.BikouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikouNull()
            Me(Me.tableWireRopeImportData.BikouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetWireSensyuRows() As WireSensyuRow()
            If (Me.Table.ChildRelations("WireRopeImportData_WireSensyu") Is Nothing) Then
                Return New WireSensyuRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WireRopeImportData_WireSensyu")),WireSensyuRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WireSensyuRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireSensyu As WireSensyuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireSensyu = CType(Me.Table,WireSensyuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property key() As Integer
            Get
                Return CType(Me(Me.tableWireSensyu.keyColumn),Integer)
            End Get
            Set
                Me(Me.tableWireSensyu.keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sensyu() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireSensyu.SensyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSensyu' にある列 'Sensyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSensyu.SensyuColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
