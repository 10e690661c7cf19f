Option Strict Off
Option Explicit On

Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDataMainte"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDataMainte.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePowerLineData = New PowerLineDataDataTable
        MyBase.Tables.Add(Me.tablePowerLineData)
        Me.tableWireRopeData = New WireRopeDataDataTable
        MyBase.Tables.Add(Me.tableWireRopeData)
        Me.tableEnsenSekouMaster = New EnsenSekouMasterDataTable
        MyBase.Tables.Add(Me.tableEnsenSekouMaster)
        Me.tableEnsenSekou = New EnsenSekouDataTable
        MyBase.Tables.Add(Me.tableEnsenSekou)
        Me.tableKinsenSekouMaster = New KinsenSekouMasterDataTable
        MyBase.Tables.Add(Me.tableKinsenSekouMaster)
        Me.tableKinsenSekou = New KinsenSekouDataTable
        MyBase.Tables.Add(Me.tableKinsenSekou)
        Me.tablePowerLineImportData = New PowerLineImportDataDataTable
        MyBase.Tables.Add(Me.tablePowerLineImportData)
        Me.tableWireRopeImportData = New WireRopeImportDataDataTable
        MyBase.Tables.Add(Me.tableWireRopeImportData)
        Me.tableWireSensyu = New WireSensyuDataTable
        MyBase.Tables.Add(Me.tableWireSensyu)
        Me.tableEnsenSekouMasterImport = New EnsenSekouMasterImportDataTable
        MyBase.Tables.Add(Me.tableEnsenSekouMasterImport)
        Me.tableEnsenSekouImport = New EnsenSekouImportDataTable
        MyBase.Tables.Add(Me.tableEnsenSekouImport)
        Me.tableKinsenSekouMasterImport = New KinsenSekouMasterImportDataTable
        MyBase.Tables.Add(Me.tableKinsenSekouMasterImport)
        Me.tableKinsenSekouImport = New KinsenSekouImportDataTable
        MyBase.Tables.Add(Me.tableKinsenSekouImport)
        Me.tableKinsenGaishi = New KinsenGaishiDataTable
        MyBase.Tables.Add(Me.tableKinsenGaishi)
        Me.tableKinsenCurve = New KinsenCurveDataTable
        MyBase.Tables.Add(Me.tableKinsenCurve)
        Me.relationWireRopeData_WireSensyu = New Global.System.Data.DataRelation("WireRopeData_WireSensyu", New Global.System.Data.DataColumn() {Me.tableWireRopeData.線種Column}, New Global.System.Data.DataColumn() {Me.tableWireSensyu.keyColumn}, false)
        Me.Relations.Add(Me.relationWireRopeData_WireSensyu)
        Me.relationWireRopeImportData_WireSensyu = New Global.System.Data.DataRelation("WireRopeImportData_WireSensyu", New Global.System.Data.DataColumn() {Me.tableWireRopeImportData.線種Column}, New Global.System.Data.DataColumn() {Me.tableWireSensyu.keyColumn}, false)
        Me.Relations.Add(Me.relationWireRopeImportData_WireSensyu)
        Me.relationEnsenSekouMaster_EnsenSekou = New Global.System.Data.DataRelation("EnsenSekouMaster_EnsenSekou", New Global.System.Data.DataColumn() {Me.tableEnsenSekouMaster.ControlCodeColumn}, New Global.System.Data.DataColumn() {Me.tableEnsenSekou.ControlCodeColumn}, false)
        Me.Relations.Add(Me.relationEnsenSekouMaster_EnsenSekou)
        Me.relationEnsenSekouMasterImport_EnsenSekouImport = New Global.System.Data.DataRelation("EnsenSekouMasterImport_EnsenSekouImport", New Global.System.Data.DataColumn() {Me.tableEnsenSekouMasterImport.ControlCodeColumn}, New Global.System.Data.DataColumn() {Me.tableEnsenSekouImport.ControlCodeColumn}, false)
        Me.Relations.Add(Me.relationEnsenSekouMasterImport_EnsenSekouImport)
        Me.relationKinsenSekouMaster_KinsenSekou = New Global.System.Data.DataRelation("KinsenSekouMaster_KinsenSekou", New Global.System.Data.DataColumn() {Me.tableKinsenSekouMaster.ControlCodeColumn}, New Global.System.Data.DataColumn() {Me.tableKinsenSekou.ControlCodeColumn}, false)
        Me.Relations.Add(Me.relationKinsenSekouMaster_KinsenSekou)
        Me.relationKinsenSekouMasterImport_KinsenSekouImport = New Global.System.Data.DataRelation("KinsenSekouMasterImport_KinsenSekouImport", New Global.System.Data.DataColumn() {Me.tableKinsenSekouMasterImport.ControlCodeColumn}, New Global.System.Data.DataColumn() {Me.tableKinsenSekouImport.ControlCodeColumn}, false)
        Me.Relations.Add(Me.relationKinsenSekouMasterImport_KinsenSekouImport)
        Me.relationKinsenSekou_KinsenGaishi = New Global.System.Data.DataRelation("KinsenSekou_KinsenGaishi", New Global.System.Data.DataColumn() {Me.tableKinsenSekou.gaishiColumn}, New Global.System.Data.DataColumn() {Me.tableKinsenGaishi.KeyColumn}, false)
        Me.Relations.Add(Me.relationKinsenSekou_KinsenGaishi)
        Me.relationKinsenSekou_KinsenCurve = New Global.System.Data.DataRelation("KinsenSekou_KinsenCurve", New Global.System.Data.DataColumn() {Me.tableKinsenSekou.curveColumn}, New Global.System.Data.DataColumn() {Me.tableKinsenCurve.KeyColumn}, false)
        Me.Relations.Add(Me.relationKinsenSekou_KinsenCurve)
        Me.relationKinsenSekouImport_KinsenGaishi = New Global.System.Data.DataRelation("KinsenSekouImport_KinsenGaishi", New Global.System.Data.DataColumn() {Me.tableKinsenSekouImport.gaishiColumn}, New Global.System.Data.DataColumn() {Me.tableKinsenGaishi.KeyColumn}, false)
        Me.Relations.Add(Me.relationKinsenSekouImport_KinsenGaishi)
        Me.relationKinsenSekouImport_KinsenCurve = New Global.System.Data.DataRelation("KinsenSekouImport_KinsenCurve", New Global.System.Data.DataColumn() {Me.tableKinsenSekouImport.curveColumn}, New Global.System.Data.DataColumn() {Me.tableKinsenCurve.KeyColumn}, false)
        Me.Relations.Add(Me.relationKinsenSekouImport_KinsenCurve)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePowerLineData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireRopeData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnsenSekouMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnsenSekou() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsenSekouMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsenSekou() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePowerLineImportData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireRopeImportData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireSensyu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnsenSekouMasterImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEnsenSekouImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsenSekouMasterImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsenSekouImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsenGaishi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKinsenCurve() As Boolean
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
        Dim ds As dsDataMainte = New dsDataMainte
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PowerLineDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private column種別 As Global.System.Data.DataColumn
        
        Private columnサイズ As Global.System.Data.DataColumn
        
        Private column弾性係数_CGS As Global.System.Data.DataColumn
        
        Private column弾性係数_SI As Global.System.Data.DataColumn
        
        Private column線膨張係数 As Global.System.Data.DataColumn
        
        Private column合計断面積 As Global.System.Data.DataColumn
        
        Private column直径 As Global.System.Data.DataColumn
        
        Private column重量 As Global.System.Data.DataColumn
        
        Private column張力_CGS As Global.System.Data.DataColumn
        
        Private column張力_SI As Global.System.Data.DataColumn
        
        Private columnCheckExport As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PowerLineData"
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
        Public ReadOnly Property KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 弾性係数_CGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column弾性係数_CGS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 弾性係数_SIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column弾性係数_SI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 線膨張係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column線膨張係数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 合計断面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column合計断面積
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 直径Column() As Global.System.Data.DataColumn
            Get
                Return Me.column直径
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 重量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column重量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 張力_CGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column張力_CGS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 張力_SIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column張力_SI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckExportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckExport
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PowerLineDataRow
            Get
                Return CType(Me.Rows(index),PowerLineDataRow)
            End Get
        End Property
        
        Public Event PowerLineDataRowChanging As PowerLineDataRowChangeEventHandler
        
        Public Event PowerLineDataRowChanged As PowerLineDataRowChangeEventHandler
        
        Public Event PowerLineDataRowDeleting As PowerLineDataRowChangeEventHandler
        
        Public Event PowerLineDataRowDeleted As PowerLineDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPowerLineDataRow(ByVal row As PowerLineDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPowerLineDataRow(ByVal No As Integer, ByVal 種別 As String, ByVal サイズ As Integer, ByVal 弾性係数_CGS As Decimal, ByVal 弾性係数_SI As Decimal, ByVal 線膨張係数 As Decimal, ByVal 合計断面積 As Decimal, ByVal 直径 As Decimal, ByVal 重量 As Decimal, ByVal 張力_CGS As Integer, ByVal 張力_SI As Decimal, ByVal CheckExport As Integer) As PowerLineDataRow
            Dim rowPowerLineDataRow As PowerLineDataRow = CType(Me.NewRow,PowerLineDataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, No, 種別, サイズ, 弾性係数_CGS, 弾性係数_SI, 線膨張係数, 合計断面積, 直径, 重量, 張力_CGS, 張力_SI, CheckExport}
            rowPowerLineDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPowerLineDataRow)
            Return rowPowerLineDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ByVal Key As Integer) As PowerLineDataRow
            Return CType(Me.Rows.Find(New Object() {Key}),PowerLineDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PowerLineDataDataTable = CType(MyBase.Clone,PowerLineDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PowerLineDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKey = MyBase.Columns("Key")
            Me.columnNo = MyBase.Columns("No")
            Me.column種別 = MyBase.Columns("種別")
            Me.columnサイズ = MyBase.Columns("サイズ")
            Me.column弾性係数_CGS = MyBase.Columns("弾性係数_CGS")
            Me.column弾性係数_SI = MyBase.Columns("弾性係数_SI")
            Me.column線膨張係数 = MyBase.Columns("線膨張係数")
            Me.column合計断面積 = MyBase.Columns("合計断面積")
            Me.column直径 = MyBase.Columns("直径")
            Me.column重量 = MyBase.Columns("重量")
            Me.column張力_CGS = MyBase.Columns("張力_CGS")
            Me.column張力_SI = MyBase.Columns("張力_SI")
            Me.columnCheckExport = MyBase.Columns("CheckExport")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.column種別 = New Global.System.Data.DataColumn("種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種別)
            Me.columnサイズ = New Global.System.Data.DataColumn("サイズ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ)
            Me.column弾性係数_CGS = New Global.System.Data.DataColumn("弾性係数_CGS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弾性係数_CGS)
            Me.column弾性係数_SI = New Global.System.Data.DataColumn("弾性係数_SI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弾性係数_SI)
            Me.column線膨張係数 = New Global.System.Data.DataColumn("線膨張係数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column線膨張係数)
            Me.column合計断面積 = New Global.System.Data.DataColumn("合計断面積", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合計断面積)
            Me.column直径 = New Global.System.Data.DataColumn("直径", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column直径)
            Me.column重量 = New Global.System.Data.DataColumn("重量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column重量)
            Me.column張力_CGS = New Global.System.Data.DataColumn("張力_CGS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column張力_CGS)
            Me.column張力_SI = New Global.System.Data.DataColumn("張力_SI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column張力_SI)
            Me.columnCheckExport = New Global.System.Data.DataColumn("CheckExport", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckExport)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AutoIncrement = true
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
            Me.column種別.MaxLength = 255
            Me.columnCheckExport.AllowDBNull = false
            Me.columnCheckExport.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPowerLineDataRow() As PowerLineDataRow
            Return CType(Me.NewRow,PowerLineDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PowerLineDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PowerLineDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PowerLineDataRowChangedEvent) Is Nothing) Then
                RaiseEvent PowerLineDataRowChanged(Me, New PowerLineDataRowChangeEvent(CType(e.Row,PowerLineDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PowerLineDataRowChangingEvent) Is Nothing) Then
                RaiseEvent PowerLineDataRowChanging(Me, New PowerLineDataRowChangeEvent(CType(e.Row,PowerLineDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PowerLineDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent PowerLineDataRowDeleted(Me, New PowerLineDataRowChangeEvent(CType(e.Row,PowerLineDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PowerLineDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent PowerLineDataRowDeleting(Me, New PowerLineDataRowChangeEvent(CType(e.Row,PowerLineDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePowerLineDataRow(ByVal row As PowerLineDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
