'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("bookDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class bookDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablet1 As t1DataTable
    
    Private tableb1 As b1DataTable
    
    Private tableb2 As b2DataTable
    
    Private tableb3 As b3DataTable
    
    Private tableb4 As b4DataTable
    
    Private tableb5 As b5DataTable
    
    Private tableb6 As b6DataTable
    
    Private tableb7 As b7DataTable
    
    Private tableb8 As b8DataTable
    
    Private tableb9 As b9DataTable
    
    Private tablet2 As t2DataTable
    
    Private tablet3 As t3DataTable
    
    Private tablet4 As t4DataTable
    
    Private tablet5 As t5DataTable
    
    Private tablet6 As t6DataTable
    
    Private tablet7 As t7DataTable
    
    Private tablet8 As t8DataTable
    
    Private tablet9 As t9DataTable
    
    Private tablederasat As derasatDataTable
    
    Private tablemaps As mapsDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("t1")) Is Nothing) Then
                MyBase.Tables.Add(New t1DataTable(ds.Tables("t1")))
            End If
            If (Not (ds.Tables("b1")) Is Nothing) Then
                MyBase.Tables.Add(New b1DataTable(ds.Tables("b1")))
            End If
            If (Not (ds.Tables("b2")) Is Nothing) Then
                MyBase.Tables.Add(New b2DataTable(ds.Tables("b2")))
            End If
            If (Not (ds.Tables("b3")) Is Nothing) Then
                MyBase.Tables.Add(New b3DataTable(ds.Tables("b3")))
            End If
            If (Not (ds.Tables("b4")) Is Nothing) Then
                MyBase.Tables.Add(New b4DataTable(ds.Tables("b4")))
            End If
            If (Not (ds.Tables("b5")) Is Nothing) Then
                MyBase.Tables.Add(New b5DataTable(ds.Tables("b5")))
            End If
            If (Not (ds.Tables("b6")) Is Nothing) Then
                MyBase.Tables.Add(New b6DataTable(ds.Tables("b6")))
            End If
            If (Not (ds.Tables("b7")) Is Nothing) Then
                MyBase.Tables.Add(New b7DataTable(ds.Tables("b7")))
            End If
            If (Not (ds.Tables("b8")) Is Nothing) Then
                MyBase.Tables.Add(New b8DataTable(ds.Tables("b8")))
            End If
            If (Not (ds.Tables("b9")) Is Nothing) Then
                MyBase.Tables.Add(New b9DataTable(ds.Tables("b9")))
            End If
            If (Not (ds.Tables("t2")) Is Nothing) Then
                MyBase.Tables.Add(New t2DataTable(ds.Tables("t2")))
            End If
            If (Not (ds.Tables("t3")) Is Nothing) Then
                MyBase.Tables.Add(New t3DataTable(ds.Tables("t3")))
            End If
            If (Not (ds.Tables("t4")) Is Nothing) Then
                MyBase.Tables.Add(New t4DataTable(ds.Tables("t4")))
            End If
            If (Not (ds.Tables("t5")) Is Nothing) Then
                MyBase.Tables.Add(New t5DataTable(ds.Tables("t5")))
            End If
            If (Not (ds.Tables("t6")) Is Nothing) Then
                MyBase.Tables.Add(New t6DataTable(ds.Tables("t6")))
            End If
            If (Not (ds.Tables("t7")) Is Nothing) Then
                MyBase.Tables.Add(New t7DataTable(ds.Tables("t7")))
            End If
            If (Not (ds.Tables("t8")) Is Nothing) Then
                MyBase.Tables.Add(New t8DataTable(ds.Tables("t8")))
            End If
            If (Not (ds.Tables("t9")) Is Nothing) Then
                MyBase.Tables.Add(New t9DataTable(ds.Tables("t9")))
            End If
            If (Not (ds.Tables("derasat")) Is Nothing) Then
                MyBase.Tables.Add(New derasatDataTable(ds.Tables("derasat")))
            End If
            If (Not (ds.Tables("maps")) Is Nothing) Then
                MyBase.Tables.Add(New mapsDataTable(ds.Tables("maps")))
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
    Public ReadOnly Property t1() As t1DataTable
        Get
            Return Me.tablet1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b1() As b1DataTable
        Get
            Return Me.tableb1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b2() As b2DataTable
        Get
            Return Me.tableb2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b3() As b3DataTable
        Get
            Return Me.tableb3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b4() As b4DataTable
        Get
            Return Me.tableb4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b5() As b5DataTable
        Get
            Return Me.tableb5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b6() As b6DataTable
        Get
            Return Me.tableb6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b7() As b7DataTable
        Get
            Return Me.tableb7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b8() As b8DataTable
        Get
            Return Me.tableb8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b9() As b9DataTable
        Get
            Return Me.tableb9
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t2() As t2DataTable
        Get
            Return Me.tablet2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t3() As t3DataTable
        Get
            Return Me.tablet3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t4() As t4DataTable
        Get
            Return Me.tablet4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t5() As t5DataTable
        Get
            Return Me.tablet5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t6() As t6DataTable
        Get
            Return Me.tablet6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t7() As t7DataTable
        Get
            Return Me.tablet7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t8() As t8DataTable
        Get
            Return Me.tablet8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t9() As t9DataTable
        Get
            Return Me.tablet9
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property derasat() As derasatDataTable
        Get
            Return Me.tablederasat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property maps() As mapsDataTable
        Get
            Return Me.tablemaps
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
        Dim cln As bookDataSet = CType(MyBase.Clone,bookDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("t1")) Is Nothing) Then
                MyBase.Tables.Add(New t1DataTable(ds.Tables("t1")))
            End If
            If (Not (ds.Tables("b1")) Is Nothing) Then
                MyBase.Tables.Add(New b1DataTable(ds.Tables("b1")))
            End If
            If (Not (ds.Tables("b2")) Is Nothing) Then
                MyBase.Tables.Add(New b2DataTable(ds.Tables("b2")))
            End If
            If (Not (ds.Tables("b3")) Is Nothing) Then
                MyBase.Tables.Add(New b3DataTable(ds.Tables("b3")))
            End If
            If (Not (ds.Tables("b4")) Is Nothing) Then
                MyBase.Tables.Add(New b4DataTable(ds.Tables("b4")))
            End If
            If (Not (ds.Tables("b5")) Is Nothing) Then
                MyBase.Tables.Add(New b5DataTable(ds.Tables("b5")))
            End If
            If (Not (ds.Tables("b6")) Is Nothing) Then
                MyBase.Tables.Add(New b6DataTable(ds.Tables("b6")))
            End If
            If (Not (ds.Tables("b7")) Is Nothing) Then
                MyBase.Tables.Add(New b7DataTable(ds.Tables("b7")))
            End If
            If (Not (ds.Tables("b8")) Is Nothing) Then
                MyBase.Tables.Add(New b8DataTable(ds.Tables("b8")))
            End If
            If (Not (ds.Tables("b9")) Is Nothing) Then
                MyBase.Tables.Add(New b9DataTable(ds.Tables("b9")))
            End If
            If (Not (ds.Tables("t2")) Is Nothing) Then
                MyBase.Tables.Add(New t2DataTable(ds.Tables("t2")))
            End If
            If (Not (ds.Tables("t3")) Is Nothing) Then
                MyBase.Tables.Add(New t3DataTable(ds.Tables("t3")))
            End If
            If (Not (ds.Tables("t4")) Is Nothing) Then
                MyBase.Tables.Add(New t4DataTable(ds.Tables("t4")))
            End If
            If (Not (ds.Tables("t5")) Is Nothing) Then
                MyBase.Tables.Add(New t5DataTable(ds.Tables("t5")))
            End If
            If (Not (ds.Tables("t6")) Is Nothing) Then
                MyBase.Tables.Add(New t6DataTable(ds.Tables("t6")))
            End If
            If (Not (ds.Tables("t7")) Is Nothing) Then
                MyBase.Tables.Add(New t7DataTable(ds.Tables("t7")))
            End If
            If (Not (ds.Tables("t8")) Is Nothing) Then
                MyBase.Tables.Add(New t8DataTable(ds.Tables("t8")))
            End If
            If (Not (ds.Tables("t9")) Is Nothing) Then
                MyBase.Tables.Add(New t9DataTable(ds.Tables("t9")))
            End If
            If (Not (ds.Tables("derasat")) Is Nothing) Then
                MyBase.Tables.Add(New derasatDataTable(ds.Tables("derasat")))
            End If
            If (Not (ds.Tables("maps")) Is Nothing) Then
                MyBase.Tables.Add(New mapsDataTable(ds.Tables("maps")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tablet1 = CType(MyBase.Tables("t1"),t1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet1) Is Nothing) Then
                Me.tablet1.InitVars
            End If
        End If
        Me.tableb1 = CType(MyBase.Tables("b1"),b1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb1) Is Nothing) Then
                Me.tableb1.InitVars
            End If
        End If
        Me.tableb2 = CType(MyBase.Tables("b2"),b2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb2) Is Nothing) Then
                Me.tableb2.InitVars
            End If
        End If
        Me.tableb3 = CType(MyBase.Tables("b3"),b3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb3) Is Nothing) Then
                Me.tableb3.InitVars
            End If
        End If
        Me.tableb4 = CType(MyBase.Tables("b4"),b4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb4) Is Nothing) Then
                Me.tableb4.InitVars
            End If
        End If
        Me.tableb5 = CType(MyBase.Tables("b5"),b5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb5) Is Nothing) Then
                Me.tableb5.InitVars
            End If
        End If
        Me.tableb6 = CType(MyBase.Tables("b6"),b6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb6) Is Nothing) Then
                Me.tableb6.InitVars
            End If
        End If
        Me.tableb7 = CType(MyBase.Tables("b7"),b7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb7) Is Nothing) Then
                Me.tableb7.InitVars
            End If
        End If
        Me.tableb8 = CType(MyBase.Tables("b8"),b8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb8) Is Nothing) Then
                Me.tableb8.InitVars
            End If
        End If
        Me.tableb9 = CType(MyBase.Tables("b9"),b9DataTable)
        If (initTable = true) Then
            If (Not (Me.tableb9) Is Nothing) Then
                Me.tableb9.InitVars
            End If
        End If
        Me.tablet2 = CType(MyBase.Tables("t2"),t2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet2) Is Nothing) Then
                Me.tablet2.InitVars
            End If
        End If
        Me.tablet3 = CType(MyBase.Tables("t3"),t3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet3) Is Nothing) Then
                Me.tablet3.InitVars
            End If
        End If
        Me.tablet4 = CType(MyBase.Tables("t4"),t4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet4) Is Nothing) Then
                Me.tablet4.InitVars
            End If
        End If
        Me.tablet5 = CType(MyBase.Tables("t5"),t5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet5) Is Nothing) Then
                Me.tablet5.InitVars
            End If
        End If
        Me.tablet6 = CType(MyBase.Tables("t6"),t6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet6) Is Nothing) Then
                Me.tablet6.InitVars
            End If
        End If
        Me.tablet7 = CType(MyBase.Tables("t7"),t7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet7) Is Nothing) Then
                Me.tablet7.InitVars
            End If
        End If
        Me.tablet8 = CType(MyBase.Tables("t8"),t8DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet8) Is Nothing) Then
                Me.tablet8.InitVars
            End If
        End If
        Me.tablet9 = CType(MyBase.Tables("t9"),t9DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet9) Is Nothing) Then
                Me.tablet9.InitVars
            End If
        End If
        Me.tablederasat = CType(MyBase.Tables("derasat"),derasatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablederasat) Is Nothing) Then
                Me.tablederasat.InitVars
            End If
        End If
        Me.tablemaps = CType(MyBase.Tables("maps"),mapsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemaps) Is Nothing) Then
                Me.tablemaps.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "bookDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/bookDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablet1 = New t1DataTable()
        MyBase.Tables.Add(Me.tablet1)
        Me.tableb1 = New b1DataTable()
        MyBase.Tables.Add(Me.tableb1)
        Me.tableb2 = New b2DataTable()
        MyBase.Tables.Add(Me.tableb2)
        Me.tableb3 = New b3DataTable()
        MyBase.Tables.Add(Me.tableb3)
        Me.tableb4 = New b4DataTable()
        MyBase.Tables.Add(Me.tableb4)
        Me.tableb5 = New b5DataTable()
        MyBase.Tables.Add(Me.tableb5)
        Me.tableb6 = New b6DataTable()
        MyBase.Tables.Add(Me.tableb6)
        Me.tableb7 = New b7DataTable()
        MyBase.Tables.Add(Me.tableb7)
        Me.tableb8 = New b8DataTable()
        MyBase.Tables.Add(Me.tableb8)
        Me.tableb9 = New b9DataTable()
        MyBase.Tables.Add(Me.tableb9)
        Me.tablet2 = New t2DataTable()
        MyBase.Tables.Add(Me.tablet2)
        Me.tablet3 = New t3DataTable()
        MyBase.Tables.Add(Me.tablet3)
        Me.tablet4 = New t4DataTable()
        MyBase.Tables.Add(Me.tablet4)
        Me.tablet5 = New t5DataTable()
        MyBase.Tables.Add(Me.tablet5)
        Me.tablet6 = New t6DataTable()
        MyBase.Tables.Add(Me.tablet6)
        Me.tablet7 = New t7DataTable()
        MyBase.Tables.Add(Me.tablet7)
        Me.tablet8 = New t8DataTable()
        MyBase.Tables.Add(Me.tablet8)
        Me.tablet9 = New t9DataTable()
        MyBase.Tables.Add(Me.tablet9)
        Me.tablederasat = New derasatDataTable()
        MyBase.Tables.Add(Me.tablederasat)
        Me.tablemaps = New mapsDataTable()
        MyBase.Tables.Add(Me.tablemaps)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeb9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializederasat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemaps() As Boolean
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
        Dim ds As bookDataSet = New bookDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t1"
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
        
    End Class
    
End Class
