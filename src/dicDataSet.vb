' Holds five tables, kamous, lahot, ency, moheet and isbe, in a DataSet subclass, with a typed
' table class, a typed row class, an event argument class and a delegate for each one. The dataset
' builds the tables in InitClass and caches one field per table. InitVars re-reads those fields
' from the base Tables collection by name after deserialization, XML reading, cloning or a table
' removal. Each table class caches its columns the same way. NewRowFromBuilder makes each row the
' base class creates a typed row, whose properties cast column values and turn DBNull cast
' failures into StrongTypingException.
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
 Global.System.Xml.Serialization.XmlRootAttribute("dicDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dicDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "kamous" in the base Tables collection. InitClass sets
    ''' it to the newly built table, and InitVars re-reads it by name; it becomes Nothing when no
    ''' such table exists.
    ''' </summary>
    Private tablekamous As kamousDataTable
    
    ''' <summary>
    ''' Cached reference to the "lahot" table, kept in step with Tables by InitClass and InitVars in
    ''' the same way as tablekamous.
    ''' </summary>
    Private tablelahot As lahotDataTable
    
    ''' <summary>
    ''' Cached reference to the "ency" table; InitVars sets it to Nothing if that table has been
    ''' removed or was never loaded.
    ''' </summary>
    Private tableency As encyDataTable
    
    ''' <summary>
    ''' Cached reference to the "moheet" table, refreshed by name in InitVars.
    ''' </summary>
    Private tablemoheet As moheetDataTable
    
    ''' <summary>
    ''' Cached reference to the "isbe" table, refreshed by name in InitVars.
    ''' </summary>
    Private tableisbe As isbeDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema, so
    ''' unless a caller changes it, serialized output carries the schema along with the data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Creates the dataset with its five empty typed tables. InitClass runs between BeginInit and
    ''' EndInit so the base class treats the table and constraint additions as one initialization
    ''' batch. The SchemaChanged handler is attached only afterwards, so the five additions made in
    ''' InitClass never reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the Tables and Relations collections; it reacts only to
        ' removals, by re-pointing the cached table fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from runtime serialization data, which arrives in one of three shapes:
    ''' binary, XML with the schema included, or XML without it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passes false as the base constructor's schema-construction argument; the XML branch
        ' below then supplies the schema itself.
        MyBase.New(info, context, false)
        ' Binary payloads take a short path: only the cached table fields are refreshed, and the
        ' handlers are attached before returning early.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The false argument refreshes the five table fields without asking each table to
            ' re-read its own column fields.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML payloads store the schema as a string under the "XmlSchema" key. It is read before
        ' the mode check because both branches need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With the schema included, it is parsed into a scratch DataSet first, so each known table
        ' can be recreated as its typed class rather than as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table name is looked up separately, so a payload lacking a table simply leaves
            ' it out. The typed constructor copies only table-level settings, and the columns
            ' arrive later through Merge.
            If (Not (ds.Tables("kamous")) Is Nothing) Then
                MyBase.Tables.Add(New kamousDataTable(ds.Tables("kamous")))
            End If
            If (Not (ds.Tables("lahot")) Is Nothing) Then
                MyBase.Tables.Add(New lahotDataTable(ds.Tables("lahot")))
            End If
            If (Not (ds.Tables("ency")) Is Nothing) Then
                MyBase.Tables.Add(New encyDataTable(ds.Tables("ency")))
            End If
            If (Not (ds.Tables("moheet")) Is Nothing) Then
                MyBase.Tables.Add(New moheetDataTable(ds.Tables("moheet")))
            End If
            If (Not (ds.Tables("isbe")) Is Nothing) Then
                MyBase.Tables.Add(New isbeDataTable(ds.Tables("isbe")))
            End If
            ' Dataset-level settings are copied from the scratch dataset before merging, so the
            ' merged schema lands under the same name, prefix, namespace, locale, case rule and
            ' constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add pulls the scratch dataset's columns, constraints
            ' and relations into the still-empty typed tables added above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only now do the typed tables hold their columns,
            ' so this is the first point at which table and column fields can be resolved by name.
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read directly into this dataset
            ' instead of going through a scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists in either branch, because it is read
        ' into the tables that schema defined.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made during deserialization never
        ' reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the kamous table. It returns the cached field, so after the table is removed
    ''' from Tables it returns Nothing rather than the detached table. Browsable false hides it from
    ''' property grids, and Content visibility tells designers to serialize the table's contents
    ''' rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kamous() As kamousDataTable
        Get
            Return Me.tablekamous
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached lahot table, or Nothing if that table is absent from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lahot() As lahotDataTable
        Get
            Return Me.tablelahot
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached ency table, or Nothing if that table is absent from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ency() As encyDataTable
        Get
            Return Me.tableency
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached moheet table, or Nothing if that table is absent from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property moheet() As moheetDataTable
        Get
            Return Me.tablemoheet
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached isbe table, or Nothing if that table is absent from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isbe() As isbeDataTable
        Get
            Return Me.tableisbe
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property so the mode lives in _schemaSerializationMode. Clone copies it
    ''' explicitly, because a new instance would otherwise keep its own value.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base Tables only to mark it Hidden for designer serialization. It returns the
    ''' same base collection, so adding or removing through it is the same as through MyBase.Tables,
    ''' and removals still reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows Relations only to hide it from designer serialization; it returns the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Hook through which the base class builds the typed schema on an existing instance. It uses
    ''' the same InitClass path as the public constructor, inside BeginInit and EndInit, but does
    ''' not attach the SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a schema copy typed as dicDataSet. The base Clone produces the new instance and its
    ''' tables, and InitVars then points the clone's cached fields at the clone's own tables, so its
    ''' typed properties read those tables and not this instance's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dicDataSet = CType(MyBase.Clone,dicDataSet)
        cln.InitVars
        ' The mode is held in a private field that the base Clone does not touch, so it is copied
        ' by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designer code serialization from writing out Tables, since InitClass
    ''' recreates every table on construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same for Relations; InitClass adds no relations, so there is nothing here for a designer to
    ''' persist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset back through XML serialization. The reader's content decides whether the
    ''' embedded schema rebuilds the typed tables or the existing schema is kept.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables first. Otherwise the rebuilt tables below would be added
            ' beside the ones created at construction, and adding a second table named "kamous"
            ' raises a duplicate-name error.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the deserializing constructor, this reads schema and data together into the
            ' scratch dataset, so the Merge below brings the rows across as well.
            ds.ReadXml(reader)
            ' Each present table is recreated as its typed class carrying only table-level
            ' settings; its columns and rows come from the Merge.
            If (Not (ds.Tables("kamous")) Is Nothing) Then
                MyBase.Tables.Add(New kamousDataTable(ds.Tables("kamous")))
            End If
            If (Not (ds.Tables("lahot")) Is Nothing) Then
                MyBase.Tables.Add(New lahotDataTable(ds.Tables("lahot")))
            End If
            If (Not (ds.Tables("ency")) Is Nothing) Then
                MyBase.Tables.Add(New encyDataTable(ds.Tables("ency")))
            End If
            If (Not (ds.Tables("moheet")) Is Nothing) Then
                MyBase.Tables.Add(New moheetDataTable(ds.Tables("moheet")))
            End If
            If (Not (ds.Tables("isbe")) Is Nothing) Then
                MyBase.Tables.Add(New isbeDataTable(ds.Tables("isbe")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds the columns the empty typed tables still lack, so the
            ' incoming rows have somewhere to go.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Fields are re-resolved because Reset removed the tables they pointed to.
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read into the existing typed tables, and
            ' InitVars then refreshes the cached fields in case the read changed the set of
            ' tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's schema as an XmlSchema object by writing it to memory and parsing it
    ''' back. GetTypedDataSetSchema and each table's GetTypedTableSchema call it on a fresh
    ''' instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Nothing as the encoding makes the writer use its default UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required, because after writing, the stream sits at its end and the reader
        ' would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that refreshes both the table fields and every present table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-points each cached table field at the table of the same name in Tables. When initTable is
    ''' true, it also has each present table re-point its own column fields. Absent tables are
    ''' skipped, and their fields become Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table yields Nothing. A table with this name that is not a
        ' kamousDataTable would make the cast throw InvalidCastException.
        Me.tablekamous = CType(MyBase.Tables("kamous"),kamousDataTable)
        ' The binary deserialization path passes false here and so refreshes table fields only.
        If (initTable = true) Then
            If (Not (Me.tablekamous) Is Nothing) Then
                Me.tablekamous.InitVars
            End If
        End If
        ' Same lookup and optional column refresh for lahot.
        Me.tablelahot = CType(MyBase.Tables("lahot"),lahotDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelahot) Is Nothing) Then
                Me.tablelahot.InitVars
            End If
        End If
        ' Same lookup and optional column refresh for ency.
        Me.tableency = CType(MyBase.Tables("ency"),encyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableency) Is Nothing) Then
                Me.tableency.InitVars
            End If
        End If
        ' Same lookup and optional column refresh for moheet.
        Me.tablemoheet = CType(MyBase.Tables("moheet"),moheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemoheet) Is Nothing) Then
                Me.tablemoheet.InitVars
            End If
        End If
        ' Same lookup and optional column refresh for isbe.
        Me.tableisbe = CType(MyBase.Tables("isbe"),isbeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableisbe) Is Nothing) Then
                Me.tableisbe.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level settings and creates the five tables in a fixed order. The public
    ''' constructor and InitializeDerivedDataSet call it, each time between BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dicDataSet"
        Me.Prefix = ""
        ' This namespace is what GetTypedDataSetSchema and every GetTypedTableSchema read back
        ' through ds.Namespace, so changing it changes the schemas they publish.
        Me.Namespace = "http://tempuri.org/dicDataSet.xsd"
        ' With constraint checking on, a duplicate value in any unique id column throws
        ' ConstraintException as soon as the row is added.
        Me.EnforceConstraints = true
        ' Assigning through the overridden property stores the mode in _schemaSerializationMode.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is built by its own parameterless constructor, which creates its columns, and
        ' is then added. The field is set before the Add, so it is already valid once the table is
        ' in the collection.
        Me.tablekamous = New kamousDataTable()
        MyBase.Tables.Add(Me.tablekamous)
        Me.tablelahot = New lahotDataTable()
        MyBase.Tables.Add(Me.tablelahot)
        Me.tableency = New encyDataTable()
        MyBase.Tables.Add(Me.tableency)
        Me.tablemoheet = New moheetDataTable()
        MyBase.Tables.Add(Me.tablemoheet)
        Me.tableisbe = New isbeDataTable()
        MyBase.Tables.Add(Me.tableisbe)
    End Sub
    
    ''' <summary>
    ''' The component model finds ShouldSerialize methods by property name. Returning false stops
    ''' designers from persisting the kamous property, since the constructor already creates the
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekamous() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps designers from persisting the lahot property, for the same reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelahot() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps designers from persisting the ency property, for the same reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeency() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps designers from persisting the moheet property, for the same reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemoheet() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps designers from persisting the isbe property, for the same reason.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeisbe() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the cached table fields in step with the collections: on any removal from Tables or
    ''' Relations it re-runs InitVars. For example, after Tables.Remove("ency"), the ency property
    ''' returns Nothing while the other four still resolve.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Additions are ignored, so a table added later under one of the five names is picked up
        ' only by the next InitVars call.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in XmlSchemaProviderAttribute. It adds this dataset's full schema to
    ''' xs and returns a complex type whose only content is a wildcard element in the dataset's
    ''' namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the schema, so the published schema reflects InitClass
        ' rather than any runtime changes made to another instance.
        Dim ds As dicDataSet = New dicDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard admits any element from the dataset's namespace, leaving the full schema
        ' added to xs above to describe that content.
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the kamousRowChanging, kamousRowChanged, kamousRowDeleting and kamousRowDeleted
    ''' events; the sender is the table raising them.
    ''' </summary>
    Public Delegate Sub kamousRowChangeEventHandler(ByVal sender As Object, ByVal e As kamousRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four lahot row events, with the lahot table as sender.
    ''' </summary>
    Public Delegate Sub lahotRowChangeEventHandler(ByVal sender As Object, ByVal e As lahotRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four ency row events, with the ency table as sender.
    ''' </summary>
    Public Delegate Sub encyRowChangeEventHandler(ByVal sender As Object, ByVal e As encyRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four moheet row events, with the moheet table as sender.
    ''' </summary>
    Public Delegate Sub moheetRowChangeEventHandler(ByVal sender As Object, ByVal e As moheetRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four isbe row events, with the isbe table as sender.
    ''' </summary>
    Public Delegate Sub isbeRowChangeEventHandler(ByVal sender As Object, ByVal e As isbeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class kamousDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass on construction and re-read by name in InitVars after
        ''' cloning or deserialization. The typed row properties reach them through idColumn,
        ''' motColumn and defColumn.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmot As Global.System.Data.DataColumn
        
        Private columndef As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty kamous table with its three columns and its id key. The name is set
        ''' before InitClass so the table is complete once EndInit runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kamous"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from a schema. It copies the name, prefix and minimum capacity. Case
        ''' sensitivity, locale and namespace are copied only when they differ from the source's
        ''' dataset, so matching values stay inherited from whichever dataset this table joins. No
        ''' columns are created here; callers add them with Merge. The source table must belong to a
        ''' DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' points the column fields at them by name.
        ''' </summary>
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
        Public ReadOnly Property motColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndef
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, which includes rows marked Deleted until their deletion is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts to kamousRow. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a kamousRow; an index outside 0 to Count
        ''' - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As kamousRow
            Get
                Return CType(Me.Rows(index),kamousRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events, raised from the overrides below after the base events.
        ''' </summary>
        Public Event kamousRowChanging As kamousRowChangeEventHandler
        
        Public Event kamousRowChanged As kamousRowChangeEventHandler
        
        Public Event kamousRowDeleting As kamousRowChangeEventHandler
        
        Public Event kamousRowDeleted As kamousRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that should come from this table's NewkamousRow; the base collection rejects
        ''' a row belonging to another table or one that has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkamousRow(ByVal row As kamousRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns it. id is not a parameter because
        ''' the column auto-increments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkamousRow(ByVal mot As String, ByVal def As String) As kamousRow
            Dim rowkamousRow As kamousRow = CType(Me.NewRow,kamousRow)
            ' Nothing in the id slot leaves the value that NewRow already assigned, since
            ' ItemArray skips null entries. For example, on a fresh table the first call yields id
            ' 0 and the second id 1, given the column's default seed of 0 and step of 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, mot, def}
            ' A mot value longer than 50 characters fails this assignment with ArgumentException,
            ' so no row is added.
            rowkamousRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkamousRow)
            Return rowkamousRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by id through the primary key built in InitClass. It returns Nothing when
        ''' no row has that id; for example, FindByid(7) on a table holding ids 0 to 5 gives
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As kamousRow
            Return CType(Me.Rows.Find(New Object() {id}),kamousRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows. Each item is a kamousRow typed as Object, so a For Each loop can
        ''' declare the typed row as its variable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the schema. InitVars
        ''' then re-points the copy's column fields at its own columns instead of leaving them on
        ''' the constructor-built ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kamousDataTable = CType(MyBase.Clone,kamousDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create new instances of this typed table, for Clone, instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kamousDataTable()
        End Function
        
        ''' <summary>
        ''' Re-points the three column fields by column name. A missing column leaves its field
        ''' Nothing, and typed row properties that read that column then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmot = MyBase.Columns("mot")
            Me.columndef = MyBase.Columns("def")
        End Sub
        
        ''' <summary>
        ''' Creates the three columns in the order id, mot, def, which is the order AddkamousRow's
        ''' value array follows, then adds the key and the per-column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmot = New Global.System.Data.DataColumn("mot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmot)
            Me.columndef = New Global.System.Data.DataColumn("def", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndef)
            ' The true argument makes this unique constraint the primary key, which is what
            ' FindByid and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' Auto-increment lets AddkamousRow leave id empty, while AllowDBNull false and Unique
            ' true match the primary key's own rules.
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' Strings longer than 50 characters are rejected with ArgumentException when assigned
            ' to mot.
            Me.columnmot.MaxLength = 50
            ' def accepts far longer text than mot, up to this limit.
            Me.columndef.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row typed as kamousRow that already holds its next auto-increment id.
        ''' It is not in the table until passed to AddkamousRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkamousRow() As kamousRow
            Return CType(Me.NewRow,kamousRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so every row this table creates, including rows loaded from
        ''' XML or merged in, is a kamousRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kamousRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base class the row type, so arrays it builds for this table, such as the
        ''' result of Select, can hold kamousRow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kamousRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so handlers of the untyped RowChanged event run before those of
        ''' kamousRowChanged. The typed event arguments are created only when someone has
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' kamousRowChangedEvent is the hidden backing delegate Visual Basic declares for the
            ' kamousRowChanged event; it is Nothing while there are no handlers.
            If (Not (Me.kamousRowChangedEvent) Is Nothing) Then
                RaiseEvent kamousRowChanged(Me, New kamousRowChangeEvent(CType(e.Row,kamousRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed; an exception thrown by a handler propagates to the
        ''' code making the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.kamousRowChangingEvent) Is Nothing) Then
                RaiseEvent kamousRowChanging(Me, New kamousRowChangeEvent(CType(e.Row,kamousRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. e.Row is the same row object, now in the Deleted state, so its
        ''' current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.kamousRowDeletedEvent) Is Nothing) Then
                RaiseEvent kamousRowDeleted(Me, New kamousRowChangeEvent(CType(e.Row,kamousRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.kamousRowDeletingEvent) Is Nothing) Then
                RaiseEvent kamousRowDeleting(Me, New kamousRowChangeEvent(CType(e.Row,kamousRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, like Delete followed by AcceptChanges, so no pending deletion
        ''' is left for later change tracking to see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekamousRow(ByVal row As kamousRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in this class's XmlSchemaProviderAttribute. It adds the whole
        ''' dataset schema to xs and returns a type made of an optional run of XML Schema elements
        ''' followed by one diffgram element, tagged with the dataset namespace and this table's
        ''' type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dicDataSet supplies the schema, so the table's published schema comes from
            ' InitClass rather than from any live instance.
            Dim ds As dicDataSet = New dicDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue leaves the number of schema elements
            ' unbounded, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram element is required once, through MinOccurs 1, and is processed laxly
            ' like the schema elements.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These two fixed attributes record which dataset namespace and which typed table
            ' class the content belongs to; the second must match this class's name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "kamousDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class lahotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Same three column fields as kamous, but here id is a plain integer supplied by the
        ''' caller.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmot As Global.System.Data.DataColumn
        
        Private columndef As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty lahot table. Unlike kamous, its id column neither auto-increments nor
        ''' serves as the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lahot"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a schema-read table, with the same rules, and the same
        ''' need for the source to belong to a DataSet, as kamousDataTable.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the columns through the base constructor, then resolves the column fields by
        ''' name.
        ''' </summary>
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
        Public ReadOnly Property motColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndef
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to lahotRow; an out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lahotRow
            Get
                Return CType(Me.Rows(index),lahotRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised after the matching base events by the overrides below.
        ''' </summary>
        Public Event lahotRowChanging As lahotRowChangeEventHandler
        
        Public Event lahotRowChanged As lahotRowChangeEventHandler
        
        Public Event lahotRowDeleting As lahotRowChangeEventHandler
        
        Public Event lahotRowDeleted As lahotRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewlahotRow; a row from another table is rejected by the base
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddlahotRow(ByVal row As lahotRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes id as a parameter because the column does not auto-increment. For example, calling
        ''' AddlahotRow(3, "a", "b") twice throws ConstraintException on the second call, because id
        ''' is unique.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddlahotRow(ByVal id As Integer, ByVal mot As String, ByVal def As String) As lahotRow
            Dim rowlahotRow As lahotRow = CType(Me.NewRow,lahotRow)
            ' Values follow InitClass's column order id, mot, def, and a mot longer than 50
            ' characters throws ArgumentException before the row is added.
            Dim columnValuesArray() As Object = New Object() {id, mot, def}
            rowlahotRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlahotRow)
            Return rowlahotRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, each item being a lahotRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a CreateInstance-built table, and InitVars
        ''' re-points the copy's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lahotDataTable = CType(MyBase.Clone,lahotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create lahotDataTable instances when cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lahotDataTable()
        End Function
        
        ''' <summary>
        ''' Re-resolves the column fields by name; any missing column leaves Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmot = MyBase.Columns("mot")
            Me.columndef = MyBase.Columns("def")
        End Sub
        
        ''' <summary>
        ''' Same columns and string limits as kamous, but id gets neither AutoIncrement nor
        ''' AllowDBNull false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmot = New Global.System.Data.DataColumn("mot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmot)
            Me.columndef = New Global.System.Data.DataColumn("def", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndef)
            ' The false argument makes this a plain unique constraint rather than a primary key,
            ' so the table has no key for Rows.Find and no FindByid method.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, false))
            ' Unique only; DBNull ids remain allowed because AllowDBNull keeps its default of
            ' true.
            Me.columnid.Unique = true
            Me.columnmot.MaxLength = 50
            Me.columndef.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached lahotRow whose id starts as DBNull, since the column has neither a
        ''' default value nor auto-increment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewlahotRow() As lahotRow
            Return CType(Me.NewRow,lahotRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base NewRow creates for this table a lahotRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lahotRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets base-built row arrays, such as Select results, be typed as lahotRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lahotRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run first; typed arguments are built only when lahotRowChanged
        ''' has handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lahotRowChangedEvent) Is Nothing) Then
                RaiseEvent lahotRowChanged(Me, New lahotRowChangeEvent(CType(e.Row,lahotRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change; a handler's exception propagates to the caller making the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lahotRowChangingEvent) Is Nothing) Then
                RaiseEvent lahotRowChanging(Me, New lahotRowChangeEvent(CType(e.Row,lahotRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when the row's current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lahotRowDeletedEvent) Is Nothing) Then
                RaiseEvent lahotRowDeleted(Me, New lahotRowChangeEvent(CType(e.Row,lahotRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lahotRowDeletingEvent) Is Nothing) Then
                RaiseEvent lahotRowDeleting(Me, New lahotRowChangeEvent(CType(e.Row,lahotRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovelahotRow(ByVal row As lahotRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Publishes the same shape as kamousDataTable's schema, tagged with lahotDataTable as the
        ''' type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Schema comes from a fresh instance built by InitClass.
            Dim ds As dicDataSet = New dicDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Required diffgram element, exactly as in the other tables.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must match this class's name.
            attribute2.FixedValue = "lahotDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class encyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for id, text and tit. Here text is the long column and tit the
        ''' 50-character one.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columntext As Global.System.Data.DataColumn
        
        Private columntit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty ency table, the only one of the five with no constraint at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a schema-read table, with the same rules, and the same
        ''' need for an owning DataSet, as the other tables.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the columns through the base constructor, then resolves the column fields by
        ''' name.
        ''' </summary>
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
        Public ReadOnly Property textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property titColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntit
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to encyRow; an out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As encyRow
            Get
                Return CType(Me.Rows(index),encyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised by the overrides below.
        ''' </summary>
        Public Event encyRowChanging As encyRowChangeEventHandler
        
        Public Event encyRowChanged As encyRowChangeEventHandler
        
        Public Event encyRowDeleting As encyRowChangeEventHandler
        
        Public Event encyRowDeleted As encyRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewencyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddencyRow(ByVal row As encyRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' No constraint guards id, so duplicates are accepted. For example, calling AddencyRow(1,
        ''' "t", "x") twice adds two rows that both have id 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddencyRow(ByVal id As Integer, ByVal text As String, ByVal tit As String) As encyRow
            Dim rowencyRow As encyRow = CType(Me.NewRow,encyRow)
            ' The array order id, text, tit follows InitClass, and a tit longer than 50 characters
            ' fails here with ArgumentException.
            Dim columnValuesArray() As Object = New Object() {id, text, tit}
            rowencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowencyRow)
            Return rowencyRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, each item being an encyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, and InitVars re-points the copy's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As encyDataTable = CType(MyBase.Clone,encyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create encyDataTable instances when cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New encyDataTable()
        End Function
        
        ''' <summary>
        ''' Re-resolves the column fields by their names "id", "text" and "tit".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntext = MyBase.Columns("text")
            Me.columntit = MyBase.Columns("tit")
        End Sub
        
        ''' <summary>
        ''' Adds columns, a caption and length limits only. No key or unique constraint is added, so
        ''' ency has no FindByid and Rows.Find cannot be used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntext = New Global.System.Data.DataColumn("text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext)
            Me.columntit = New Global.System.Data.DataColumn("tit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntit)
            ' Caption changes only the column's display name; the column is still found by its
            ' name "text" in InitVars.
            Me.columntext.Caption = "nass"
            ' text takes the long limit, matching the def columns of kamous, lahot and moheet.
            Me.columntext.MaxLength = 536870910
            ' tit is capped at 50 characters; longer values throw ArgumentException when assigned.
            Me.columntit.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached encyRow with every column DBNull, since none of them has a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewencyRow() As encyRow
            Return CType(Me.NewRow,encyRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base NewRow creates for this table an encyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New encyRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets base-built row arrays be typed as encyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(encyRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; typed arguments are built only when encyRowChanged has
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.encyRowChangedEvent) Is Nothing) Then
                RaiseEvent encyRowChanged(Me, New encyRowChangeEvent(CType(e.Row,encyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change; a handler's exception propagates to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.encyRowChangingEvent) Is Nothing) Then
                RaiseEvent encyRowChanging(Me, New encyRowChangeEvent(CType(e.Row,encyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.encyRowDeletedEvent) Is Nothing) Then
                RaiseEvent encyRowDeleted(Me, New encyRowChangeEvent(CType(e.Row,encyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.encyRowDeletingEvent) Is Nothing) Then
                RaiseEvent encyRowDeleting(Me, New encyRowChangeEvent(CType(e.Row,encyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveencyRow(ByVal row As encyRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Publishes the same schema shape as the other tables, tagged with encyDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Schema comes from a fresh instance built by InitClass.
            Dim ds As dicDataSet = New dicDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must match this class's name.
            attribute2.FixedValue = "encyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class moheetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for id, mot and def, with the same rules as kamous: id is an
        ''' auto-incrementing primary key.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmot As Global.System.Data.DataColumn
        
        Private columndef As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty moheet table whose columns and key mirror kamous.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "moheet"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only, and needs the source table to belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the columns through the base constructor, then resolves the column fields by
        ''' name.
        ''' </summary>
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
        Public ReadOnly Property motColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndef
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to moheetRow; an out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As moheetRow
            Get
                Return CType(Me.Rows(index),moheetRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised by the overrides below.
        ''' </summary>
        Public Event moheetRowChanging As moheetRowChangeEventHandler
        
        Public Event moheetRowChanged As moheetRowChangeEventHandler
        
        Public Event moheetRowDeleting As moheetRowChangeEventHandler
        
        Public Event moheetRowDeleted As moheetRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewmoheetRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmoheetRow(ByVal row As moheetRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Like AddkamousRow, it omits id because the column auto-increments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmoheetRow(ByVal mot As String, ByVal def As String) As moheetRow
            Dim rowmoheetRow As moheetRow = CType(Me.NewRow,moheetRow)
            ' Nothing in the id slot keeps the auto-increment value NewRow assigned. For example,
            ' on a fresh table, three calls give ids 0, 1 and 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, mot, def}
            rowmoheetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmoheetRow)
            Return rowmoheetRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup by id; it returns Nothing when no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As moheetRow
            Return CType(Me.Rows.Find(New Object() {id}),moheetRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, each item being a moheetRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, and InitVars re-points the copy's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As moheetDataTable = CType(MyBase.Clone,moheetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create moheetDataTable instances when cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New moheetDataTable()
        End Function
        
        ''' <summary>
        ''' Re-resolves the column fields by name; any missing column leaves Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmot = MyBase.Columns("mot")
            Me.columndef = MyBase.Columns("def")
        End Sub
        
        ''' <summary>
        ''' Same columns, key and limits as kamous.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmot = New Global.System.Data.DataColumn("mot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmot)
            Me.columndef = New Global.System.Data.DataColumn("def", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndef)
            ' true makes id the primary key, which FindByid relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' Auto-increment plus a non-null, unique id lets callers add rows without choosing
            ' ids.
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' mot is capped at 50 characters; def below takes the long limit.
            Me.columnmot.MaxLength = 50
            Me.columndef.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached moheetRow that already holds its next id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmoheetRow() As moheetRow
            Return CType(Me.NewRow,moheetRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base NewRow creates for this table a moheetRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New moheetRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets base-built row arrays be typed as moheetRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(moheetRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; typed arguments are built only when moheetRowChanged has
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.moheetRowChangedEvent) Is Nothing) Then
                RaiseEvent moheetRowChanged(Me, New moheetRowChangeEvent(CType(e.Row,moheetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change; a handler's exception propagates to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.moheetRowChangingEvent) Is Nothing) Then
                RaiseEvent moheetRowChanging(Me, New moheetRowChangeEvent(CType(e.Row,moheetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.moheetRowDeletedEvent) Is Nothing) Then
                RaiseEvent moheetRowDeleted(Me, New moheetRowChangeEvent(CType(e.Row,moheetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.moheetRowDeletingEvent) Is Nothing) Then
                RaiseEvent moheetRowDeleting(Me, New moheetRowChangeEvent(CType(e.Row,moheetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovemoheetRow(ByVal row As moheetRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Publishes the same schema shape as the other tables, tagged with moheetDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Schema comes from a fresh instance built by InitClass.
            Dim ds As dicDataSet = New dicDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must match this class's name.
            attribute2.FixedValue = "moheetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class isbeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for ID, Topic and Definition. The names are capitalized here, and InitVars
        ''' looks them up with exactly these spellings.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTopic As Global.System.Data.DataColumn
        
        Private columnDefinition As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty isbe table with an auto-incrementing ID key, like kamous and moheet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "isbe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only, and needs the source table to belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the columns through the base constructor, then resolves the column fields by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TopicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTopic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefinitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinition
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to isbeRow; an out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As isbeRow
            Get
                Return CType(Me.Rows(index),isbeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised by the overrides below.
        ''' </summary>
        Public Event isbeRowChanging As isbeRowChangeEventHandler
        
        Public Event isbeRowChanged As isbeRowChangeEventHandler
        
        Public Event isbeRowDeleting As isbeRowChangeEventHandler
        
        Public Event isbeRowDeleted As isbeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewisbeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddisbeRow(ByVal row As isbeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Omits ID because the column auto-increments. For example, AddisbeRow("x", Nothing) adds
        ''' a row whose Definition stays DBNull, since ItemArray skips null entries, and reading
        ''' Definition on it then throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddisbeRow(ByVal Topic As String, ByVal Definition As String) As isbeRow
            Dim rowisbeRow As isbeRow = CType(Me.NewRow,isbeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Topic, Definition}
            rowisbeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisbeRow)
            Return rowisbeRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup by ID; it returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As isbeRow
            Return CType(Me.Rows.Find(New Object() {ID}),isbeRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, each item being an isbeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, and InitVars re-points the copy's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isbeDataTable = CType(MyBase.Clone,isbeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create isbeDataTable instances when cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isbeDataTable()
        End Function
        
        ''' <summary>
        ''' Re-resolves the three column fields by name; any missing column leaves Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTopic = MyBase.Columns("Topic")
            Me.columnDefinition = MyBase.Columns("Definition")
        End Sub
        
        ''' <summary>
        ''' Same structure as kamous, with ID as an auto-incrementing primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTopic = New Global.System.Data.DataColumn("Topic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopic)
            Me.columnDefinition = New Global.System.Data.DataColumn("Definition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinition)
            ' true makes ID the primary key used by FindByID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Topic allows up to 255 characters, more than the 50-character mot and tit columns of
            ' the other tables.
            Me.columnTopic.MaxLength = 255
            Me.columnDefinition.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached isbeRow that already holds its next ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewisbeRow() As isbeRow
            Return CType(Me.NewRow,isbeRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base NewRow creates for this table an isbeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isbeRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets base-built row arrays be typed as isbeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isbeRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; typed arguments are built only when isbeRowChanged has
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.isbeRowChangedEvent) Is Nothing) Then
                RaiseEvent isbeRowChanged(Me, New isbeRowChangeEvent(CType(e.Row,isbeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change; a handler's exception propagates to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isbeRowChangingEvent) Is Nothing) Then
                RaiseEvent isbeRowChanging(Me, New isbeRowChangeEvent(CType(e.Row,isbeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isbeRowDeletedEvent) Is Nothing) Then
                RaiseEvent isbeRowDeleted(Me, New isbeRowChangeEvent(CType(e.Row,isbeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isbeRowDeletingEvent) Is Nothing) Then
                RaiseEvent isbeRowDeleting(Me, New isbeRowChangeEvent(CType(e.Row,isbeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveisbeRow(ByVal row As isbeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Publishes the same schema shape as the other tables, tagged with isbeDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Schema comes from a fresh instance built by InitClass.
            Dim ds As dicDataSet = New dicDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must match this class's name.
            attribute2.FixedValue = "isbeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kamousRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row was created for, cast once in the constructor so each property can reach
        ''' the typed column fields.
        ''' </summary>
        Private tablekamous As kamousDataTable
        
        ''' <summary>
        ''' The base NewRow reaches this constructor through kamousDataTable.NewRowFromBuilder, so
        ''' Me.Table is a kamousDataTable here and the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekamous = CType(Me.Table,kamousDataTable)
        End Sub
        
        ''' <summary>
        ''' id has no DBNull guard because its column disallows DBNull and auto-increments, so a row
        ''' holds an integer from creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablekamous.idColumn),Integer)
            End Get
            Set
                Me(Me.tablekamous.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mot() As String
            Get
                ' A DBNull value fails the String cast with InvalidCastException, which is
                ' rethrown as StrongTypingException naming the column. Call IsmotNull first to
                ' avoid it.
                Try 
                    Return CType(Me(Me.tablekamous.motColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mot' in table 'kamous' is DBNull.", e)
                End Try
            End Get
            Set
                ' Values longer than 50 characters throw ArgumentException from the column's
                ' MaxLength check.
                Me(Me.tablekamous.motColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property def() As String
            Get
                ' Same DBNull-to-StrongTypingException translation as mot.
                Try 
                    Return CType(Me(Me.tablekamous.defColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'def' in table 'kamous' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekamous.defColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a fresh row from NewkamousRow and after SetmotNull; test it before reading mot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmotNull() As Boolean
            Return Me.IsNull(Me.tablekamous.motColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in mot, after which the mot getter throws StrongTypingException until a
        ''' string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmotNull()
            Me(Me.tablekamous.motColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading def, which otherwise throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefNull() As Boolean
            Return Me.IsNull(Me.tablekamous.defColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in def, after which its getter throws until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefNull()
            Me(Me.tablekamous.defColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lahotRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row belongs to, cast once in the constructor.
        ''' </summary>
        Private tablelahot As lahotDataTable
        
        ''' <summary>
        ''' Reached through lahotDataTable.NewRowFromBuilder, so Me.Table is a lahotDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelahot = CType(Me.Table,lahotDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike kamousRow.id, this getter guards against DBNull, because lahot's id column allows
        ''' it and a new row starts with id DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    ' A DBNull id fails the Integer cast, and that failure is rethrown as
                    ' StrongTypingException.
                    Return CType(Me(Me.tablelahot.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'lahot' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an id already used by another row in the table throws
                ' ConstraintException once the row is in the table.
                Me(Me.tablelahot.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mot() As String
            Get
                ' Same DBNull translation for mot.
                Try 
                    Return CType(Me(Me.tablelahot.motColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mot' in table 'lahot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelahot.motColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property def() As String
            Get
                ' Same DBNull translation for def.
                Try 
                    Return CType(Me(Me.tablelahot.defColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'def' in table 'lahot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelahot.defColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a fresh row from NewlahotRow until an id is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablelahot.idColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in id, after which the id getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablelahot.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading mot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmotNull() As Boolean
            Return Me.IsNull(Me.tablelahot.motColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in mot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmotNull()
            Me(Me.tablelahot.motColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading def.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefNull() As Boolean
            Return Me.IsNull(Me.tablelahot.defColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in def.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefNull()
            Me(Me.tablelahot.defColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class encyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row belongs to, cast once in the constructor.
        ''' </summary>
        Private tableency As encyDataTable
        
        ''' <summary>
        ''' Reached through encyDataTable.NewRowFromBuilder, so Me.Table is an encyDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableency = CType(Me.Table,encyDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded like lahot's id, because ency's id column allows DBNull and has no default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    ' A DBNull id fails the Integer cast, and that failure is rethrown as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableency.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'ency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableency.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text() As String
            Get
                ' Same DBNull translation for text.
                Try 
                    Return CType(Me(Me.tableency.textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text' in table 'ency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableency.textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tit() As String
            Get
                ' Same DBNull translation for tit; tit values over 50 characters are rejected on
                ' assignment.
                Try 
                    Return CType(Me(Me.tableency.titColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tit' in table 'ency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableency.titColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a fresh row from NewencyRow until an id is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableency.idColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in id; with no constraint on the column, nothing else checks it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableency.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstextNull() As Boolean
            Return Me.IsNull(Me.tableency.textColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettextNull()
            Me(Me.tableency.textColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading tit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstitNull() As Boolean
            Return Me.IsNull(Me.tableency.titColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in tit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettitNull()
            Me(Me.tableency.titColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class moheetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row belongs to, cast once in the constructor.
        ''' </summary>
        Private tablemoheet As moheetDataTable
        
        ''' <summary>
        ''' Reached through moheetDataTable.NewRowFromBuilder, so Me.Table is a moheetDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemoheet = CType(Me.Table,moheetDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded like kamousRow.id, because the column disallows DBNull and auto-increments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablemoheet.idColumn),Integer)
            End Get
            Set
                ' Assigning an id already held by another row in the table breaks the primary key
                ' and throws ConstraintException.
                Me(Me.tablemoheet.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mot() As String
            Get
                ' A DBNull mot fails the cast, and that failure is rethrown as
                ' StrongTypingException.
                Try 
                    Return CType(Me(Me.tablemoheet.motColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mot' in table 'moheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoheet.motColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property def() As String
            Get
                ' Same DBNull translation for def.
                Try 
                    Return CType(Me(Me.tablemoheet.defColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'def' in table 'moheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoheet.defColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test before reading mot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmotNull() As Boolean
            Return Me.IsNull(Me.tablemoheet.motColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in mot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmotNull()
            Me(Me.tablemoheet.motColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading def.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefNull() As Boolean
            Return Me.IsNull(Me.tablemoheet.defColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in def.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefNull()
            Me(Me.tablemoheet.defColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class isbeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row belongs to, cast once in the constructor.
        ''' </summary>
        Private tableisbe As isbeDataTable
        
        ''' <summary>
        ''' Reached through isbeDataTable.NewRowFromBuilder, so Me.Table is an isbeDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisbe = CType(Me.Table,isbeDataTable)
        End Sub
        
        ''' <summary>
        ''' ID is read without a DBNull guard, since its column auto-increments and disallows
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableisbe.IDColumn),Integer)
            End Get
            Set
                ' Assigning an ID already held by another row in the table throws
                ' ConstraintException.
                Me(Me.tableisbe.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Topic() As String
            Get
                ' A DBNull Topic fails the cast, and that failure is rethrown as
                ' StrongTypingException.
                Try 
                    Return CType(Me(Me.tableisbe.TopicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Topic' in table 'isbe' is DBNull.", e)
                End Try
            End Get
            Set
                ' Values over 255 characters throw ArgumentException from the column's MaxLength
                ' check.
                Me(Me.tableisbe.TopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Definition() As String
            Get
                ' Same DBNull translation for Definition.
                Try 
                    Return CType(Me(Me.tableisbe.DefinitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Definition' in table 'isbe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisbe.DefinitionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test before reading Topic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTopicNull() As Boolean
            Return Me.IsNull(Me.tableisbe.TopicColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Topic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTopicNull()
            Me(Me.tableisbe.TopicColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading Definition, which stays DBNull when a row is added with Nothing for
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefinitionNull() As Boolean
            Return Me.IsNull(Me.tableisbe.DefinitionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Definition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefinitionNull()
            Me(Me.tableisbe.DefinitionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kamousRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row passed through from the base event arguments, cast to kamousRow by the raising
        ''' table.
        ''' </summary>
        Private eventRow As kamousRow
        
        ''' <summary>
        ''' Action copied from the base arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed at construction, and handlers read them only through the read-only
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As kamousRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For kamousRowDeleted, this row is already Deleted, so its current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As kamousRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lahotRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row passed through from the base event arguments, cast to lahotRow.
        ''' </summary>
        Private eventRow As lahotRow
        
        ''' <summary>
        ''' Action copied from the base arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As lahotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For lahotRowDeleted, this row is already Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As lahotRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class encyRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row passed through from the base event arguments, cast to encyRow.
        ''' </summary>
        Private eventRow As encyRow
        
        ''' <summary>
        ''' Action copied from the base arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As encyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For encyRowDeleted, this row is already Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As encyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class moheetRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row passed through from the base event arguments, cast to moheetRow.
        ''' </summary>
        Private eventRow As moheetRow
        
        ''' <summary>
        ''' Action copied from the base arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As moheetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For moheetRowDeleted, this row is already Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As moheetRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class isbeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row passed through from the base event arguments, cast to isbeRow.
        ''' </summary>
        Private eventRow As isbeRow
        
        ''' <summary>
        ''' Action copied from the base arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As isbeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For isbeRowDeleted, this row is already Deleted, so its current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As isbeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
