Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDataMainte"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    Private tablePowerLineData As PowerLineDataDataTable
    
    Private tableWireRopeData As WireRopeDataDataTable
    
    Private tableEnsenSekouMaster As EnsenSekouMasterDataTable
    
    Private tableEnsenSekou As EnsenSekouDataTable
    
    Private tableKinsenSekouMaster As KinsenSekouMasterDataTable
    
    Private tableKinsenSekou As KinsenSekouDataTable
    
    Private tablePowerLineImportData As PowerLineImportDataDataTable
    
    Private tableWireRopeImportData As WireRopeImportDataDataTable
    
    Private tableWireSensyu As WireSensyuDataTable
    
    Private tableEnsenSekouMasterImport As EnsenSekouMasterImportDataTable
    
    Private tableEnsenSekouImport As EnsenSekouImportDataTable
    
    Private tableKinsenSekouMasterImport As KinsenSekouMasterImportDataTable
    
    Private tableKinsenSekouImport As KinsenSekouImportDataTable
    
    Private tableKinsenGaishi As KinsenGaishiDataTable
    
    Private tableKinsenCurve As KinsenCurveDataTable
    
    Private relationWireRopeData_WireSensyu As Global.System.Data.DataRelation
    
    Private relationWireRopeImportData_WireSensyu As Global.System.Data.DataRelation
    
    Private relationEnsenSekouMaster_EnsenSekou As Global.System.Data.DataRelation
    
    Private relationEnsenSekouMasterImport_EnsenSekouImport As Global.System.Data.DataRelation
    
    Private relationKinsenSekouMaster_KinsenSekou As Global.System.Data.DataRelation
    
    Private relationKinsenSekouMasterImport_KinsenSekouImport As Global.System.Data.DataRelation
    
    Private relationKinsenSekou_KinsenGaishi As Global.System.Data.DataRelation
    
    Private relationKinsenSekou_KinsenCurve As Global.System.Data.DataRelation
    
    Private relationKinsenSekouImport_KinsenGaishi As Global.System.Data.DataRelation
    
    Private relationKinsenSekouImport_KinsenCurve As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PowerLineData")) Is Nothing) Then
                MyBase.Tables.Add(New PowerLineDataDataTable(ds.Tables("PowerLineData")))
            End If
            If (Not (ds.Tables("WireRopeData")) Is Nothing) Then
                MyBase.Tables.Add(New WireRopeDataDataTable(ds.Tables("WireRopeData")))
            End If
            If (Not (ds.Tables("EnsenSekouMaster")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouMasterDataTable(ds.Tables("EnsenSekouMaster")))
            End If
            If (Not (ds.Tables("EnsenSekou")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouDataTable(ds.Tables("EnsenSekou")))
            End If
            If (Not (ds.Tables("KinsenSekouMaster")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouMasterDataTable(ds.Tables("KinsenSekouMaster")))
            End If
            If (Not (ds.Tables("KinsenSekou")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouDataTable(ds.Tables("KinsenSekou")))
            End If
            If (Not (ds.Tables("PowerLineImportData")) Is Nothing) Then
                MyBase.Tables.Add(New PowerLineImportDataDataTable(ds.Tables("PowerLineImportData")))
            End If
            If (Not (ds.Tables("WireRopeImportData")) Is Nothing) Then
                MyBase.Tables.Add(New WireRopeImportDataDataTable(ds.Tables("WireRopeImportData")))
            End If
            If (Not (ds.Tables("WireSensyu")) Is Nothing) Then
                MyBase.Tables.Add(New WireSensyuDataTable(ds.Tables("WireSensyu")))
            End If
            If (Not (ds.Tables("EnsenSekouMasterImport")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouMasterImportDataTable(ds.Tables("EnsenSekouMasterImport")))
            End If
            If (Not (ds.Tables("EnsenSekouImport")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouImportDataTable(ds.Tables("EnsenSekouImport")))
            End If
            If (Not (ds.Tables("KinsenSekouMasterImport")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouMasterImportDataTable(ds.Tables("KinsenSekouMasterImport")))
            End If
            If (Not (ds.Tables("KinsenSekouImport")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouImportDataTable(ds.Tables("KinsenSekouImport")))
            End If
            If (Not (ds.Tables("KinsenGaishi")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenGaishiDataTable(ds.Tables("KinsenGaishi")))
            End If
            If (Not (ds.Tables("KinsenCurve")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenCurveDataTable(ds.Tables("KinsenCurve")))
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
    Public ReadOnly Property PowerLineData() As PowerLineDataDataTable
        Get
            Return Me.tablePowerLineData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireRopeData() As WireRopeDataDataTable
        Get
            Return Me.tableWireRopeData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnsenSekouMaster() As EnsenSekouMasterDataTable
        Get
            Return Me.tableEnsenSekouMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnsenSekou() As EnsenSekouDataTable
        Get
            Return Me.tableEnsenSekou
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsenSekouMaster() As KinsenSekouMasterDataTable
        Get
            Return Me.tableKinsenSekouMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsenSekou() As KinsenSekouDataTable
        Get
            Return Me.tableKinsenSekou
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PowerLineImportData() As PowerLineImportDataDataTable
        Get
            Return Me.tablePowerLineImportData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireRopeImportData() As WireRopeImportDataDataTable
        Get
            Return Me.tableWireRopeImportData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireSensyu() As WireSensyuDataTable
        Get
            Return Me.tableWireSensyu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnsenSekouMasterImport() As EnsenSekouMasterImportDataTable
        Get
            Return Me.tableEnsenSekouMasterImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnsenSekouImport() As EnsenSekouImportDataTable
        Get
            Return Me.tableEnsenSekouImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsenSekouMasterImport() As KinsenSekouMasterImportDataTable
        Get
            Return Me.tableKinsenSekouMasterImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsenSekouImport() As KinsenSekouImportDataTable
        Get
            Return Me.tableKinsenSekouImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsenGaishi() As KinsenGaishiDataTable
        Get
            Return Me.tableKinsenGaishi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KinsenCurve() As KinsenCurveDataTable
        Get
            Return Me.tableKinsenCurve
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
        Dim cln As dsDataMainte = CType(MyBase.Clone,dsDataMainte)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("PowerLineData")) Is Nothing) Then
                MyBase.Tables.Add(New PowerLineDataDataTable(ds.Tables("PowerLineData")))
            End If
            If (Not (ds.Tables("WireRopeData")) Is Nothing) Then
                MyBase.Tables.Add(New WireRopeDataDataTable(ds.Tables("WireRopeData")))
            End If
            If (Not (ds.Tables("EnsenSekouMaster")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouMasterDataTable(ds.Tables("EnsenSekouMaster")))
            End If
            If (Not (ds.Tables("EnsenSekou")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouDataTable(ds.Tables("EnsenSekou")))
            End If
            If (Not (ds.Tables("KinsenSekouMaster")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouMasterDataTable(ds.Tables("KinsenSekouMaster")))
            End If
            If (Not (ds.Tables("KinsenSekou")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouDataTable(ds.Tables("KinsenSekou")))
            End If
            If (Not (ds.Tables("PowerLineImportData")) Is Nothing) Then
                MyBase.Tables.Add(New PowerLineImportDataDataTable(ds.Tables("PowerLineImportData")))
            End If
            If (Not (ds.Tables("WireRopeImportData")) Is Nothing) Then
                MyBase.Tables.Add(New WireRopeImportDataDataTable(ds.Tables("WireRopeImportData")))
            End If
            If (Not (ds.Tables("WireSensyu")) Is Nothing) Then
                MyBase.Tables.Add(New WireSensyuDataTable(ds.Tables("WireSensyu")))
            End If
            If (Not (ds.Tables("EnsenSekouMasterImport")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouMasterImportDataTable(ds.Tables("EnsenSekouMasterImport")))
            End If
            If (Not (ds.Tables("EnsenSekouImport")) Is Nothing) Then
                MyBase.Tables.Add(New EnsenSekouImportDataTable(ds.Tables("EnsenSekouImport")))
            End If
            If (Not (ds.Tables("KinsenSekouMasterImport")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouMasterImportDataTable(ds.Tables("KinsenSekouMasterImport")))
            End If
            If (Not (ds.Tables("KinsenSekouImport")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenSekouImportDataTable(ds.Tables("KinsenSekouImport")))
            End If
            If (Not (ds.Tables("KinsenGaishi")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenGaishiDataTable(ds.Tables("KinsenGaishi")))
            End If
            If (Not (ds.Tables("KinsenCurve")) Is Nothing) Then
                MyBase.Tables.Add(New KinsenCurveDataTable(ds.Tables("KinsenCurve")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablePowerLineData = CType(MyBase.Tables("PowerLineData"),PowerLineDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePowerLineData) Is Nothing) Then
                Me.tablePowerLineData.InitVars
            End If
        End If
        Me.tableWireRopeData = CType(MyBase.Tables("WireRopeData"),WireRopeDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireRopeData) Is Nothing) Then
                Me.tableWireRopeData.InitVars
            End If
        End If
        Me.tableEnsenSekouMaster = CType(MyBase.Tables("EnsenSekouMaster"),EnsenSekouMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnsenSekouMaster) Is Nothing) Then
                Me.tableEnsenSekouMaster.InitVars
            End If
        End If
        Me.tableEnsenSekou = CType(MyBase.Tables("EnsenSekou"),EnsenSekouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnsenSekou) Is Nothing) Then
                Me.tableEnsenSekou.InitVars
            End If
        End If
        Me.tableKinsenSekouMaster = CType(MyBase.Tables("KinsenSekouMaster"),KinsenSekouMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsenSekouMaster) Is Nothing) Then
                Me.tableKinsenSekouMaster.InitVars
            End If
        End If
        Me.tableKinsenSekou = CType(MyBase.Tables("KinsenSekou"),KinsenSekouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsenSekou) Is Nothing) Then
                Me.tableKinsenSekou.InitVars
            End If
        End If
        Me.tablePowerLineImportData = CType(MyBase.Tables("PowerLineImportData"),PowerLineImportDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePowerLineImportData) Is Nothing) Then
                Me.tablePowerLineImportData.InitVars
            End If
        End If
        Me.tableWireRopeImportData = CType(MyBase.Tables("WireRopeImportData"),WireRopeImportDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireRopeImportData) Is Nothing) Then
                Me.tableWireRopeImportData.InitVars
            End If
        End If
        Me.tableWireSensyu = CType(MyBase.Tables("WireSensyu"),WireSensyuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireSensyu) Is Nothing) Then
                Me.tableWireSensyu.InitVars
            End If
        End If
        Me.tableEnsenSekouMasterImport = CType(MyBase.Tables("EnsenSekouMasterImport"),EnsenSekouMasterImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnsenSekouMasterImport) Is Nothing) Then
                Me.tableEnsenSekouMasterImport.InitVars
            End If
        End If
        Me.tableEnsenSekouImport = CType(MyBase.Tables("EnsenSekouImport"),EnsenSekouImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnsenSekouImport) Is Nothing) Then
                Me.tableEnsenSekouImport.InitVars
            End If
        End If
        Me.tableKinsenSekouMasterImport = CType(MyBase.Tables("KinsenSekouMasterImport"),KinsenSekouMasterImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsenSekouMasterImport) Is Nothing) Then
                Me.tableKinsenSekouMasterImport.InitVars
            End If
        End If
        Me.tableKinsenSekouImport = CType(MyBase.Tables("KinsenSekouImport"),KinsenSekouImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsenSekouImport) Is Nothing) Then
                Me.tableKinsenSekouImport.InitVars
            End If
        End If
        Me.tableKinsenGaishi = CType(MyBase.Tables("KinsenGaishi"),KinsenGaishiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsenGaishi) Is Nothing) Then
                Me.tableKinsenGaishi.InitVars
            End If
        End If
        Me.tableKinsenCurve = CType(MyBase.Tables("KinsenCurve"),KinsenCurveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKinsenCurve) Is Nothing) Then
                Me.tableKinsenCurve.InitVars
            End If
        End If
        Me.relationWireRopeData_WireSensyu = Me.Relations("WireRopeData_WireSensyu")
        Me.relationWireRopeImportData_WireSensyu = Me.Relations("WireRopeImportData_WireSensyu")
        Me.relationEnsenSekouMaster_EnsenSekou = Me.Relations("EnsenSekouMaster_EnsenSekou")
        Me.relationEnsenSekouMasterImport_EnsenSekouImport = Me.Relations("EnsenSekouMasterImport_EnsenSekouImport")
        Me.relationKinsenSekouMaster_KinsenSekou = Me.Relations("KinsenSekouMaster_KinsenSekou")
        Me.relationKinsenSekouMasterImport_KinsenSekouImport = Me.Relations("KinsenSekouMasterImport_KinsenSekouImport")
        Me.relationKinsenSekou_KinsenGaishi = Me.Relations("KinsenSekou_KinsenGaishi")
        Me.relationKinsenSekou_KinsenCurve = Me.Relations("KinsenSekou_KinsenCurve")
        Me.relationKinsenSekouImport_KinsenGaishi = Me.Relations("KinsenSekouImport_KinsenGaishi")
        Me.relationKinsenSekouImport_KinsenCurve = Me.Relations("KinsenSekouImport_KinsenCurve")
    End Sub
    
End Class
