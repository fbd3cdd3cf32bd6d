Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("quranDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class quranDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableibnkatheer As ibnkatheerDataTable
    
    Private tablejalalin As jalalinDataTable
    
    Private tableqortobi As qortobiDataTable
    
    Private tableQr As QrDataTable
    
    Private tablerudood As rudoodDataTable
    
    Private tablesora As soraDataTable
    
    Private tableaya As ayaDataTable
    
    Private tableibnkatheer1 As ibnkatheer1DataTable
    
    Private tablejalalin1 As jalalin1DataTable
    
    Private tableqortobi1 As qortobi1DataTable
    
    Private tableQr1 As Qr1DataTable
    
    Private tableQr2 As Qr2DataTable
    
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
            If (Not (ds.Tables("ibnkatheer")) Is Nothing) Then
                MyBase.Tables.Add(New ibnkatheerDataTable(ds.Tables("ibnkatheer")))
            End If
            If (Not (ds.Tables("jalalin")) Is Nothing) Then
                MyBase.Tables.Add(New jalalinDataTable(ds.Tables("jalalin")))
            End If
            If (Not (ds.Tables("qortobi")) Is Nothing) Then
                MyBase.Tables.Add(New qortobiDataTable(ds.Tables("qortobi")))
            End If
            If (Not (ds.Tables("Qr")) Is Nothing) Then
                MyBase.Tables.Add(New QrDataTable(ds.Tables("Qr")))
            End If
            If (Not (ds.Tables("rudood")) Is Nothing) Then
                MyBase.Tables.Add(New rudoodDataTable(ds.Tables("rudood")))
            End If
            If (Not (ds.Tables("sora")) Is Nothing) Then
                MyBase.Tables.Add(New soraDataTable(ds.Tables("sora")))
            End If
            If (Not (ds.Tables("aya")) Is Nothing) Then
                MyBase.Tables.Add(New ayaDataTable(ds.Tables("aya")))
            End If
            If (Not (ds.Tables("ibnkatheer1")) Is Nothing) Then
                MyBase.Tables.Add(New ibnkatheer1DataTable(ds.Tables("ibnkatheer1")))
            End If
            If (Not (ds.Tables("jalalin1")) Is Nothing) Then
                MyBase.Tables.Add(New jalalin1DataTable(ds.Tables("jalalin1")))
            End If
            If (Not (ds.Tables("qortobi1")) Is Nothing) Then
                MyBase.Tables.Add(New qortobi1DataTable(ds.Tables("qortobi1")))
            End If
            If (Not (ds.Tables("Qr1")) Is Nothing) Then
                MyBase.Tables.Add(New Qr1DataTable(ds.Tables("Qr1")))
            End If
            If (Not (ds.Tables("Qr2")) Is Nothing) Then
                MyBase.Tables.Add(New Qr2DataTable(ds.Tables("Qr2")))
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
    Public ReadOnly Property ibnkatheer() As ibnkatheerDataTable
        Get
            Return Me.tableibnkatheer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property jalalin() As jalalinDataTable
        Get
            Return Me.tablejalalin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qortobi() As qortobiDataTable
        Get
            Return Me.tableqortobi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qr() As QrDataTable
        Get
            Return Me.tableQr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rudood() As rudoodDataTable
        Get
            Return Me.tablerudood
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sora() As soraDataTable
        Get
            Return Me.tablesora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aya() As ayaDataTable
        Get
            Return Me.tableaya
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ibnkatheer1() As ibnkatheer1DataTable
        Get
            Return Me.tableibnkatheer1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property jalalin1() As jalalin1DataTable
        Get
            Return Me.tablejalalin1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qortobi1() As qortobi1DataTable
        Get
            Return Me.tableqortobi1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qr1() As Qr1DataTable
        Get
            Return Me.tableQr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qr2() As Qr2DataTable
        Get
            Return Me.tableQr2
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
        Dim cln As quranDataSet = CType(MyBase.Clone,quranDataSet)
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
            If (Not (ds.Tables("ibnkatheer")) Is Nothing) Then
                MyBase.Tables.Add(New ibnkatheerDataTable(ds.Tables("ibnkatheer")))
            End If
            If (Not (ds.Tables("jalalin")) Is Nothing) Then
                MyBase.Tables.Add(New jalalinDataTable(ds.Tables("jalalin")))
            End If
            If (Not (ds.Tables("qortobi")) Is Nothing) Then
                MyBase.Tables.Add(New qortobiDataTable(ds.Tables("qortobi")))
            End If
            If (Not (ds.Tables("Qr")) Is Nothing) Then
                MyBase.Tables.Add(New QrDataTable(ds.Tables("Qr")))
            End If
            If (Not (ds.Tables("rudood")) Is Nothing) Then
                MyBase.Tables.Add(New rudoodDataTable(ds.Tables("rudood")))
            End If
            If (Not (ds.Tables("sora")) Is Nothing) Then
                MyBase.Tables.Add(New soraDataTable(ds.Tables("sora")))
            End If
            If (Not (ds.Tables("aya")) Is Nothing) Then
                MyBase.Tables.Add(New ayaDataTable(ds.Tables("aya")))
            End If
            If (Not (ds.Tables("ibnkatheer1")) Is Nothing) Then
                MyBase.Tables.Add(New ibnkatheer1DataTable(ds.Tables("ibnkatheer1")))
            End If
            If (Not (ds.Tables("jalalin1")) Is Nothing) Then
                MyBase.Tables.Add(New jalalin1DataTable(ds.Tables("jalalin1")))
            End If
            If (Not (ds.Tables("qortobi1")) Is Nothing) Then
                MyBase.Tables.Add(New qortobi1DataTable(ds.Tables("qortobi1")))
            End If
            If (Not (ds.Tables("Qr1")) Is Nothing) Then
                MyBase.Tables.Add(New Qr1DataTable(ds.Tables("Qr1")))
            End If
            If (Not (ds.Tables("Qr2")) Is Nothing) Then
                MyBase.Tables.Add(New Qr2DataTable(ds.Tables("Qr2")))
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
        Me.tableibnkatheer = CType(MyBase.Tables("ibnkatheer"),ibnkatheerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableibnkatheer) Is Nothing) Then
                Me.tableibnkatheer.InitVars
            End If
        End If
        Me.tablejalalin = CType(MyBase.Tables("jalalin"),jalalinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejalalin) Is Nothing) Then
                Me.tablejalalin.InitVars
            End If
        End If
        Me.tableqortobi = CType(MyBase.Tables("qortobi"),qortobiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqortobi) Is Nothing) Then
                Me.tableqortobi.InitVars
            End If
        End If
        Me.tableQr = CType(MyBase.Tables("Qr"),QrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQr) Is Nothing) Then
                Me.tableQr.InitVars
            End If
        End If
        Me.tablerudood = CType(MyBase.Tables("rudood"),rudoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerudood) Is Nothing) Then
                Me.tablerudood.InitVars
            End If
        End If
        Me.tablesora = CType(MyBase.Tables("sora"),soraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesora) Is Nothing) Then
                Me.tablesora.InitVars
            End If
        End If
        Me.tableaya = CType(MyBase.Tables("aya"),ayaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaya) Is Nothing) Then
                Me.tableaya.InitVars
            End If
        End If
        Me.tableibnkatheer1 = CType(MyBase.Tables("ibnkatheer1"),ibnkatheer1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableibnkatheer1) Is Nothing) Then
                Me.tableibnkatheer1.InitVars
            End If
        End If
        Me.tablejalalin1 = CType(MyBase.Tables("jalalin1"),jalalin1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablejalalin1) Is Nothing) Then
                Me.tablejalalin1.InitVars
            End If
        End If
        Me.tableqortobi1 = CType(MyBase.Tables("qortobi1"),qortobi1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqortobi1) Is Nothing) Then
                Me.tableqortobi1.InitVars
            End If
        End If
        Me.tableQr1 = CType(MyBase.Tables("Qr1"),Qr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQr1) Is Nothing) Then
                Me.tableQr1.InitVars
            End If
        End If
        Me.tableQr2 = CType(MyBase.Tables("Qr2"),Qr2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQr2) Is Nothing) Then
                Me.tableQr2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "quranDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/quranDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableibnkatheer = New ibnkatheerDataTable()
        MyBase.Tables.Add(Me.tableibnkatheer)
        Me.tablejalalin = New jalalinDataTable()
        MyBase.Tables.Add(Me.tablejalalin)
        Me.tableqortobi = New qortobiDataTable()
        MyBase.Tables.Add(Me.tableqortobi)
        Me.tableQr = New QrDataTable()
        MyBase.Tables.Add(Me.tableQr)
        Me.tablerudood = New rudoodDataTable()
        MyBase.Tables.Add(Me.tablerudood)
        Me.tablesora = New soraDataTable()
        MyBase.Tables.Add(Me.tablesora)
        Me.tableaya = New ayaDataTable()
        MyBase.Tables.Add(Me.tableaya)
        Me.tableibnkatheer1 = New ibnkatheer1DataTable()
        MyBase.Tables.Add(Me.tableibnkatheer1)
        Me.tablejalalin1 = New jalalin1DataTable()
        MyBase.Tables.Add(Me.tablejalalin1)
        Me.tableqortobi1 = New qortobi1DataTable()
        MyBase.Tables.Add(Me.tableqortobi1)
        Me.tableQr1 = New Qr1DataTable()
        MyBase.Tables.Add(Me.tableQr1)
        Me.tableQr2 = New Qr2DataTable()
        MyBase.Tables.Add(Me.tableQr2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeibnkatheer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializejalalin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqortobi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerudood() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeaya() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeibnkatheer1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializejalalin1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqortobi1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQr1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQr2() As Boolean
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
        Dim ds As quranDataSet = New quranDataSet()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ibnkatheerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnnass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ibnkatheer"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnass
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ibnkatheerRow
            Get
                Return CType(Me.Rows(index),ibnkatheerRow)
            End Get
        End Property
        
        Public Event ibnkatheerRowChanging As ibnkatheerRowChangeEventHandler
        
        Public Event ibnkatheerRowChanged As ibnkatheerRowChangeEventHandler
        
        Public Event ibnkatheerRowDeleting As ibnkatheerRowChangeEventHandler
        
        Public Event ibnkatheerRowDeleted As ibnkatheerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddibnkatheerRow(ByVal row As ibnkatheerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddibnkatheerRow(ByVal id As Integer, ByVal nass As String) As ibnkatheerRow
            Dim rowibnkatheerRow As ibnkatheerRow = CType(Me.NewRow,ibnkatheerRow)
            Dim columnValuesArray() As Object = New Object() {id, nass}
            rowibnkatheerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowibnkatheerRow)
            Return rowibnkatheerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ibnkatheerDataTable = CType(MyBase.Clone,ibnkatheerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ibnkatheerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnnass = MyBase.Columns("nass")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnnass = New Global.System.Data.DataColumn("nass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnass)
            Me.columnnass.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewibnkatheerRow() As ibnkatheerRow
            Return CType(Me.NewRow,ibnkatheerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ibnkatheerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ibnkatheerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ibnkatheerRowChangedEvent) Is Nothing) Then
                RaiseEvent ibnkatheerRowChanged(Me, New ibnkatheerRowChangeEvent(CType(e.Row,ibnkatheerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ibnkatheerRowChangingEvent) Is Nothing) Then
                RaiseEvent ibnkatheerRowChanging(Me, New ibnkatheerRowChangeEvent(CType(e.Row,ibnkatheerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ibnkatheerRowDeletedEvent) Is Nothing) Then
                RaiseEvent ibnkatheerRowDeleted(Me, New ibnkatheerRowChangeEvent(CType(e.Row,ibnkatheerRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
