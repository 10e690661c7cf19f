Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WireSensyuRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WireRopeDataRow() As WireRopeDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WireRopeData_WireSensyu")),WireRopeDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WireRopeData_WireSensyu"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WireRopeImportDataRow() As WireRopeImportDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WireRopeImportData_WireSensyu")),WireRopeImportDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WireRopeImportData_WireSensyu"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSensyuNull() As Boolean
            Return Me.IsNull(Me.tableWireSensyu.SensyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSensyuNull()
            Me(Me.tableWireSensyu.SensyuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EnsenSekouMasterImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnsenSekouMasterImport As EnsenSekouMasterImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnsenSekouMasterImport = CType(Me.Table,EnsenSekouMasterImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekouMasterImport.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekouMasterImport.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouMasterImport.LineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouMasterImport' にある列 'LineName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouMasterImport.LineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouMasterImport.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouMasterImport' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouMasterImport.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckImport() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekouMasterImport.CheckImportColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekouMasterImport.CheckImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouMasterImport.BikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouMasterImport' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouMasterImport.BikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duplicate() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekouMasterImport.DuplicateColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekouMasterImport.DuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNameNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouMasterImport.LineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNameNull()
            Me(Me.tableEnsenSekouMasterImport.LineNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouMasterImport.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableEnsenSekouMasterImport.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouMasterImport.BikouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikouNull()
            Me(Me.tableEnsenSekouMasterImport.BikouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEnsenSekouImportRows() As EnsenSekouImportRow()
            If (Me.Table.ChildRelations("EnsenSekouMasterImport_EnsenSekouImport") Is Nothing) Then
                Return New EnsenSekouImportRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EnsenSekouMasterImport_EnsenSekouImport")),EnsenSekouImportRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EnsenSekouImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnsenSekouImport As EnsenSekouImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnsenSekouImport = CType(Me.Table,EnsenSekouImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableEnsenSekouImport.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEnsenSekouImport.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.NoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TettouNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.TettouNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'TettouNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.TettouNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.L1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'L1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.L2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'L2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.L3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'L3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shita1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.Shita1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'Shita1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.Shita1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shita2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.Shita2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'Shita2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.Shita2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoToNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.NoToNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'NoToNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.NoToNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'H' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property a() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'a' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property b() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'b' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnsenSekouImport.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EnsenSekouImport' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEnsenSekouImport.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnsenSekouMasterImportRow() As EnsenSekouMasterImportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EnsenSekouMasterImport_EnsenSekouImport")),EnsenSekouMasterImportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EnsenSekouMasterImport_EnsenSekouImport"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableEnsenSekouImport.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTettouNoNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.TettouNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTettouNoNull()
            Me(Me.tableEnsenSekouImport.TettouNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.L1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1Null()
            Me(Me.tableEnsenSekouImport.L1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.L2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2Null()
            Me(Me.tableEnsenSekouImport.L2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.L3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3Null()
            Me(Me.tableEnsenSekouImport.L3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShita1Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.Shita1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShita1Null()
            Me(Me.tableEnsenSekouImport.Shita1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShita2Null() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.Shita2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShita2Null()
            Me(Me.tableEnsenSekouImport.Shita2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoToNoNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.NoToNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoToNoNull()
            Me(Me.tableEnsenSekouImport.NoToNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNull()
            Me(Me.tableEnsenSekouImport.HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNull()
            Me(Me.tableEnsenSekouImport.SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaNull()
            Me(Me.tableEnsenSekouImport.aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbNull()
            Me(Me.tableEnsenSekouImport.bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekouImport.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableEnsenSekouImport.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KinsenSekouMasterImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsenSekouMasterImport As KinsenSekouMasterImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsenSekouMasterImport = CType(Me.Table,KinsenSekouMasterImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekouMasterImport.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekouMasterImport.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouMasterImport.LineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouMasterImport' にある列 'LineName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouMasterImport.LineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouMasterImport.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouMasterImport' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouMasterImport.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckImport() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekouMasterImport.CheckImportColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekouMasterImport.CheckImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouMasterImport.BikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouMasterImport' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouMasterImport.BikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duplicate() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekouMasterImport.DuplicateColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekouMasterImport.DuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNameNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouMasterImport.LineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNameNull()
            Me(Me.tableKinsenSekouMasterImport.LineNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouMasterImport.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableKinsenSekouMasterImport.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouMasterImport.BikouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikouNull()
            Me(Me.tableKinsenSekouMasterImport.BikouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKinsenSekouImportRows() As KinsenSekouImportRow()
            If (Me.Table.ChildRelations("KinsenSekouMasterImport_KinsenSekouImport") Is Nothing) Then
                Return New KinsenSekouImportRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KinsenSekouMasterImport_KinsenSekouImport")),KinsenSekouImportRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KinsenSekouImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsenSekouImport As KinsenSekouImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsenSekouImport = CType(Me.Table,KinsenSekouImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekouImport.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekouImport.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.NoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TettouNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.TettouNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'TettouNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.TettouNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
