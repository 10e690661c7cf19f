Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KinsenSekouImportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.L7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'L7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.L7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property e() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.eColumn),Decimal)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'e' の値は DBNull です。", ex)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'B1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'B2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'B3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gaishi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.gaishiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'gaishi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.gaishiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curve() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.curveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'curve' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.curveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shita1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.shita1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'shita1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.shita1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shita2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.shita2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'shita2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.shita2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.I1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'I1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.I1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.I2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'I2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.I2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoToNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.NoToNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'NoToNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.NoToNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'H' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenSekouImport.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenSekouImport' にある列 'ControlCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenSekouImport.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KinsenSekouMasterImportRow() As KinsenSekouMasterImportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KinsenSekouMasterImport_KinsenSekouImport")),KinsenSekouMasterImportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KinsenSekouMasterImport_KinsenSekouImport"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableKinsenSekouImport.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTettouNoNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.TettouNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTettouNoNull()
            Me(Me.tableKinsenSekouImport.TettouNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL1Null()
            Me(Me.tableKinsenSekouImport.L1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL2Null()
            Me(Me.tableKinsenSekouImport.L2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3Null()
            Me(Me.tableKinsenSekouImport.L3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL4Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL4Null()
            Me(Me.tableKinsenSekouImport.L4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL5Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL5Null()
            Me(Me.tableKinsenSekouImport.L5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL6Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL6Null()
            Me(Me.tableKinsenSekouImport.L6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL7Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.L7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL7Null()
            Me(Me.tableKinsenSekouImport.L7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteNull()
            Me(Me.tableKinsenSekouImport.eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.B1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB1Null()
            Me(Me.tableKinsenSekouImport.B1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.B2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB2Null()
            Me(Me.tableKinsenSekouImport.B2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.B3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3Null()
            Me(Me.tableKinsenSekouImport.B3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgaishiNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.gaishiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgaishiNull()
            Me(Me.tableKinsenSekouImport.gaishiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurveNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.curveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurveNull()
            Me(Me.tableKinsenSekouImport.curveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshita1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.shita1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshita1Null()
            Me(Me.tableKinsenSekouImport.shita1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshita2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.shita2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshita2Null()
            Me(Me.tableKinsenSekouImport.shita2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI1Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.I1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI1Null()
            Me(Me.tableKinsenSekouImport.I1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI2Null() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.I2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI2Null()
            Me(Me.tableKinsenSekouImport.I2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoToNoNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.NoToNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoToNoNull()
            Me(Me.tableKinsenSekouImport.NoToNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNull()
            Me(Me.tableKinsenSekouImport.SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNull()
            Me(Me.tableKinsenSekouImport.HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableKinsenSekouImport.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableKinsenSekouImport.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKinsenGaishiRows() As KinsenGaishiRow()
            If (Me.Table.ChildRelations("KinsenSekouImport_KinsenGaishi") Is Nothing) Then
                Return New KinsenGaishiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KinsenSekouImport_KinsenGaishi")),KinsenGaishiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKinsenCurveRows() As KinsenCurveRow()
            If (Me.Table.ChildRelations("KinsenSekouImport_KinsenCurve") Is Nothing) Then
                Return New KinsenCurveRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KinsenSekouImport_KinsenCurve")),KinsenCurveRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KinsenGaishiRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsenGaishi As KinsenGaishiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsenGaishi = CType(Me.Table,KinsenGaishiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableKinsenGaishi.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenGaishi.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gaishi() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenGaishi.GaishiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenGaishi' にある列 'Gaishi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenGaishi.GaishiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KinsenSekouRow() As KinsenSekouRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KinsenSekou_KinsenGaishi")),KinsenSekouRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KinsenSekou_KinsenGaishi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KinsenSekouImportRow() As KinsenSekouImportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KinsenSekouImport_KinsenGaishi")),KinsenSekouImportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KinsenSekouImport_KinsenGaishi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGaishiNull() As Boolean
            Return Me.IsNull(Me.tableKinsenGaishi.GaishiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGaishiNull()
            Me(Me.tableKinsenGaishi.GaishiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KinsenCurveRow
        Inherits Global.System.Data.DataRow
        
        Private tableKinsenCurve As KinsenCurveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKinsenCurve = CType(Me.Table,KinsenCurveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableKinsenCurve.KeyColumn),Integer)
            End Get
            Set
                Me(Me.tableKinsenCurve.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curve() As String
            Get
                Try 
                    Return CType(Me(Me.tableKinsenCurve.CurveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KinsenCurve' にある列 'Curve' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKinsenCurve.CurveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KinsenSekouRow() As KinsenSekouRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KinsenSekou_KinsenCurve")),KinsenSekouRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KinsenSekou_KinsenCurve"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KinsenSekouImportRow() As KinsenSekouImportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KinsenSekouImport_KinsenCurve")),KinsenSekouImportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KinsenSekouImport_KinsenCurve"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurveNull() As Boolean
            Return Me.IsNull(Me.tableKinsenCurve.CurveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurveNull()
            Me(Me.tableKinsenCurve.CurveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PowerLineDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PowerLineDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PowerLineDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PowerLineDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    End Class
    
End Class
