Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EnsenSekouRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaNull()
            Me(Me.tableEnsenSekou.aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbNull()
            Me(Me.tableEnsenSekou.bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableEnsenSekou.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableEnsenSekou.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KinsenSekouMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsenSekouMaster As KinsenSekouMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsenSekouMaster = CType(Me.Table,KinsenSekouMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekouMaster.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekouMaster.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouMaster.LineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouMaster' にある列 'LineName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouMaster.LineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouMaster.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouMaster' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouMaster.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckExport() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekouMaster.CheckExportColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekouMaster.CheckExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNameNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouMaster.LineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNameNull()
            Me(Me.tableKinsenSekouMaster.LineNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouMaster.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableKinsenSekouMaster.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKinsenSekouRows() As KinsenSekouRow()
            If (Me.Table.ChildRelations("KinsenSekouMaster_KinsenSekou") Is Nothing) Then
                Return New KinsenSekouRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KinsenSekouMaster_KinsenSekou")),KinsenSekouRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KinsenSekouRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsenSekou As KinsenSekouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsenSekou = CType(Me.Table,KinsenSekouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableKinsenSekou.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenSekou.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.NoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TettouNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.TettouNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'TettouNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.TettouNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.L7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'L7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.L7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property e() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.eColumn),Decimal)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'e' の値は DBNull です。", ex)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'B1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'B2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'B3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gaishi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.gaishiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'gaishi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.gaishiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curve() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.curveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'curve' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.curveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shita1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.shita1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'shita1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.shita1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shita2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.shita2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'shita2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.shita2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.I1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'I1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.I1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.I2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'I2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.I2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoToNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.NoToNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'NoToNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.NoToNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'H' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekou.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekou' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekou.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KinsenSekouMasterRow() As KinsenSekouMasterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KinsenSekouMaster_KinsenSekou")),KinsenSekouMasterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KinsenSekouMaster_KinsenSekou"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableKinsenSekou.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTettouNoNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.TettouNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTettouNoNull()
            Me(Me.tableKinsenSekou.TettouNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1Null()
            Me(Me.tableKinsenSekou.L1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2Null()
            Me(Me.tableKinsenSekou.L2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3Null()
            Me(Me.tableKinsenSekou.L3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL4Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL4Null()
            Me(Me.tableKinsenSekou.L4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL5Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL5Null()
            Me(Me.tableKinsenSekou.L5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL6Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL6Null()
            Me(Me.tableKinsenSekou.L6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL7Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.L7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL7Null()
            Me(Me.tableKinsenSekou.L7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteNull()
            Me(Me.tableKinsenSekou.eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.B1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB1Null()
            Me(Me.tableKinsenSekou.B1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.B2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB2Null()
            Me(Me.tableKinsenSekou.B2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.B3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3Null()
            Me(Me.tableKinsenSekou.B3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgaishiNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.gaishiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgaishiNull()
            Me(Me.tableKinsenSekou.gaishiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurveNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.curveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurveNull()
            Me(Me.tableKinsenSekou.curveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshita1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.shita1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshita1Null()
            Me(Me.tableKinsenSekou.shita1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshita2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.shita2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshita2Null()
            Me(Me.tableKinsenSekou.shita2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.I1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI1Null()
            Me(Me.tableKinsenSekou.I1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.I2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI2Null()
            Me(Me.tableKinsenSekou.I2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoToNoNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.NoToNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoToNoNull()
            Me(Me.tableKinsenSekou.NoToNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNull()
            Me(Me.tableKinsenSekou.SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNull()
            Me(Me.tableKinsenSekou.HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekou.ControlCodeColumn)
        End Function
        
    End Class
    
End Class
