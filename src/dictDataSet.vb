' Holds a bilingual word list in memory as two tables, arabic and english, which share the column
' names wordid, word, root, theme, mp, sens and ilword; ilword is an Integer in arabic and a
' String in english. The outer set builds both tables in InitClass, or rebuilds them when it is
' read from binary or XML serialization. After any such rebuild it calls InitVars so its cached
' table fields, and each table's cached column fields, point at the live objects. Each table
' creates only its own row type, and every row keeps a reference to its table so it can find its
' columns. Row events are passed on as typed events whose arguments carry the typed row and the
' action.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dictDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dictDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "arabic" in Tables, set by InitClass or InitVars. It is
    ''' Nothing when an incoming schema has no such table or the table has been removed.
    ''' </summary>
    Private tablearabic As arabicDataTable
    
    ''' <summary>
    ''' Cached reference to the table named "english", kept the same way as tablearabic and Nothing
    ''' in the same cases.
    ''' </summary>
    Private tableenglish As englishDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and the Relations collections. It reacts only to
        ' removals, as SchemaChanged shows.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' On the binary path the base has already restored the tables as typed tables, and their
        ' own serialization constructors have bound their columns. InitVars(False) therefore only
        ' re-reads the two table fields and skips the column re-binding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the key "XmlSchema". It is read before the mode
        ' check because both branches below need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is parsed into a plain DataSet first, and each known
        ' table found there is replaced by a typed shell. A table named in the schema that is
        ' neither "arabic" nor "english" still arrives through the Merge below, but as an untyped
        ' table.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("arabic")) Is Nothing) Then
                ' The typed copy constructor copies only the table name and table-level
                ' properties, not columns. The new table stays empty of columns until the Merge
                ' below adds them.
                MyBase.Tables.Add(New arabicDataTable(ds.Tables("arabic")))
            End If
            If (Not (ds.Tables("english")) Is Nothing) Then
                MyBase.Tables.Add(New englishDataTable(ds.Tables("english")))
            End If
            ' The set-level properties are copied before the Merge so that the merged tables and
            ' constraints fall under the incoming name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add fills in the columns and constraints that the
            ' typed shells lack. The False argument means changes already in this set are not
            ' preserved over incoming values.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs only after the Merge, because before it the typed tables have no columns.
            ' Binding earlier would leave every cached column field Nothing.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema string is read straight into this instance rather
            ' than through a temporary set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded only now, once the tables and columns it needs are in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, matching the default constructor, so the table additions
        ' above do not trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property arabic() As arabicDataTable
        Get
            Return Me.tablearabic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property english() As englishDataTable
        Get
            Return Me.tableenglish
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
        Dim cln As dictDataSet = CType(MyBase.Clone,dictDataSet)
        cln.InitVars
        ' The mode lives in a field of this class, so it is copied by hand to keep the clone
        ' serializing the same way.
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
            ' Reset clears the tables that InitClass created, so the tables rebuilt below do not
            ' collide with same-named tables already in the collection.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("arabic")) Is Nothing) Then
                ' As in the deserialization constructor, this typed shell has no columns until the
                ' Merge adds them.
                MyBase.Tables.Add(New arabicDataTable(ds.Tables("arabic")))
            End If
            If (Not (ds.Tables("english")) Is Nothing) Then
                MyBase.Tables.Add(New englishDataTable(ds.Tables("english")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns and constraints and copies the rows read from the
            ' reader. For example, an english table of three rows in the XML ends up as three
            ' englishRow objects, because the typed table creates the rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read against the schema this instance already
            ' has, and InitVars then re-binds the fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream to its start. Without this the reader would begin at the end of the
        ' written schema and read nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablearabic = CType(MyBase.Tables("arabic"),arabicDataTable)
        ' initTable is False only on the binary deserialization path, where the tables have
        ' already bound their own columns.
        If (initTable = true) Then
            If (Not (Me.tablearabic) Is Nothing) Then
                Me.tablearabic.InitVars
            End If
        End If
        Me.tableenglish = CType(MyBase.Tables("english"),englishDataTable)
        If (initTable = true) Then
            If (Not (Me.tableenglish) Is Nothing) Then
                Me.tableenglish.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dictDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dictDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is stored in its field and then added to Tables, so the field and the
        ' collection entry are the same object from the start.
        Me.tablearabic = New arabicDataTable()
        MyBase.Tables.Add(Me.tablearabic)
        Me.tableenglish = New englishDataTable()
        MyBase.Tables.Add(Me.tableenglish)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializearabic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeenglish() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' For example, removing the english table from Tables re-runs InitVars, the lookup
            ' finds nothing, and the english property then returns Nothing.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dictDataSet = New dictDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' Each call creates a full dictDataSet, tables included, just to write its schema.
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events of the arabic table.
    ''' </summary>
    Public Delegate Sub arabicRowChangeEventHandler(ByVal sender As Object, ByVal e As arabicRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four typed row events of the english table.
    ''' </summary>
    Public Delegate Sub englishRowChangeEventHandler(ByVal sender As Object, ByVal e As englishRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class arabicDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The seven column fields, starting here, cache the columns so that row properties avoid a
        ''' lookup by name. InitClass sets them when the table is built, and InitVars sets them
        ''' after cloning or deserialization.
        ''' </summary>
        Private columnwordid As Global.System.Data.DataColumn
        
        Private columnword As Global.System.Data.DataColumn
        
        Private columnroot As Global.System.Data.DataColumn
        
        Private columntheme As Global.System.Data.DataColumn
        
        Private columnmp As Global.System.Data.DataColumn
        
        Private columnsens As Global.System.Data.DataColumn
        
        Private columnilword As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "arabic"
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
            ' Locales are compared by their ToString names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' No columns or rows are copied here. The caller adds them through Merge and then
            ' calls InitVars.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wordidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwordid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rootColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property themeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntheme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ilwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnilword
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As arabicRow
            Get
                Return CType(Me.Rows(index),arabicRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging for this table.
        ''' </summary>
        Public Event arabicRowChanging As arabicRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged for this table.
        ''' </summary>
        Public Event arabicRowChanged As arabicRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting for this table.
        ''' </summary>
        Public Event arabicRowDeleting As arabicRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted for this table.
        ''' </summary>
        Public Event arabicRowDeleted As arabicRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddarabicRow(ByVal row As arabicRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddarabicRow(ByVal wordid As Integer, ByVal word As String, ByVal root As String, ByVal theme As String, ByVal mp As String, ByVal sens As String, ByVal ilword As Integer) As arabicRow
            ' NewRow goes through NewRowFromBuilder, so the cast to arabicRow cannot fail.
            Dim rowarabicRow As arabicRow = CType(Me.NewRow,arabicRow)
            rowarabicRow.ItemArray = New Object() {wordid, word, root, theme, mp, sens, ilword}
            Me.Rows.Add(rowarabicRow)
            Return rowarabicRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As arabicDataTable = CType(MyBase.Clone,arabicDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New arabicDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnwordid = MyBase.Columns("wordid")
            Me.columnword = MyBase.Columns("word")
            Me.columnroot = MyBase.Columns("root")
            Me.columntheme = MyBase.Columns("theme")
            Me.columnmp = MyBase.Columns("mp")
            Me.columnsens = MyBase.Columns("sens")
            Me.columnilword = MyBase.Columns("ilword")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnwordid = New Global.System.Data.DataColumn("wordid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwordid)
            Me.columnword = New Global.System.Data.DataColumn("word", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword)
            Me.columnroot = New Global.System.Data.DataColumn("root", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroot)
            Me.columntheme = New Global.System.Data.DataColumn("theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheme)
            Me.columnmp = New Global.System.Data.DataColumn("mp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp)
            Me.columnsens = New Global.System.Data.DataColumn("sens", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsens)
            Me.columnilword = New Global.System.Data.DataColumn("ilword", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnilword)
            ' Named unique constraint on wordid. The False argument means it is not made the
            ' primary key, so Rows.Find is not available.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnwordid}, false))
            ' Setting Unique on a column that already has a single-column unique constraint reuses
            ' that constraint rather than adding a second one.
            Me.columnwordid.Unique = true
            ' All five string columns are capped at 50 characters. A longer value is rejected when
            ' it is assigned.
            Me.columnword.MaxLength = 50
            Me.columnroot.MaxLength = 50
            Me.columntheme.MaxLength = 50
            Me.columnmp.MaxLength = 50
            Me.columnsens.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewarabicRow() As arabicRow
            Return CType(Me.NewRow,arabicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New arabicRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(arabicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.arabicRowChangedEvent) Is Nothing) Then
                RaiseEvent arabicRowChanged(Me, New arabicRowChangeEvent(CType(e.Row,arabicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.arabicRowChangingEvent) Is Nothing) Then
                RaiseEvent arabicRowChanging(Me, New arabicRowChangeEvent(CType(e.Row,arabicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.arabicRowDeletedEvent) Is Nothing) Then
                RaiseEvent arabicRowDeleted(Me, New arabicRowChangeEvent(CType(e.Row,arabicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.arabicRowDeletingEvent) Is Nothing) Then
                RaiseEvent arabicRowDeleting(Me, New arabicRowChangeEvent(CType(e.Row,arabicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovearabicRow(ByVal row As arabicRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dictDataSet = New dictDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' validated laxly.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the diffgram namespace, so
            ' the table's XML form is expected to carry a diffgram.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the set's namespace and the table class name, so a reader
            ' can tell which typed table the XML describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "arabicDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class englishDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnwordid As Global.System.Data.DataColumn
        
        Private columnword As Global.System.Data.DataColumn
        
        Private columnroot As Global.System.Data.DataColumn
        
        Private columntheme As Global.System.Data.DataColumn
        
        Private columnmp As Global.System.Data.DataColumn
        
        Private columnsens As Global.System.Data.DataColumn
        
        Private columnilword As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "english"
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
        Public ReadOnly Property wordidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwordid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rootColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property themeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntheme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ilwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnilword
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As englishRow
            Get
                Return CType(Me.Rows(index),englishRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging for this table.
        ''' </summary>
        Public Event englishRowChanging As englishRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged for this table.
        ''' </summary>
        Public Event englishRowChanged As englishRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting for this table.
        ''' </summary>
        Public Event englishRowDeleting As englishRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted for this table.
        ''' </summary>
        Public Event englishRowDeleted As englishRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddenglishRow(ByVal row As englishRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddenglishRow(ByVal wordid As Integer, ByVal word As String, ByVal root As String, ByVal theme As String, ByVal mp As String, ByVal sens As String, ByVal ilword As String) As englishRow
            Dim rowenglishRow As englishRow = CType(Me.NewRow,englishRow)
            rowenglishRow.ItemArray = New Object() {wordid, word, root, theme, mp, sens, ilword}
            Me.Rows.Add(rowenglishRow)
            Return rowenglishRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, yielding englishRow objects typed as Object.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars binds the clone's column fields to its own columns.
            Dim cln As englishDataTable = CType(MyBase.Clone,englishDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New englishDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnwordid = MyBase.Columns("wordid")
            Me.columnword = MyBase.Columns("word")
            Me.columnroot = MyBase.Columns("root")
            Me.columntheme = MyBase.Columns("theme")
            Me.columnmp = MyBase.Columns("mp")
            Me.columnsens = MyBase.Columns("sens")
            Me.columnilword = MyBase.Columns("ilword")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnwordid = New Global.System.Data.DataColumn("wordid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwordid)
            Me.columnword = New Global.System.Data.DataColumn("word", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword)
            Me.columnroot = New Global.System.Data.DataColumn("root", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroot)
            Me.columntheme = New Global.System.Data.DataColumn("theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntheme)
            Me.columnmp = New Global.System.Data.DataColumn("mp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp)
            Me.columnsens = New Global.System.Data.DataColumn("sens", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsens)
            Me.columnilword = New Global.System.Data.DataColumn("ilword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnilword)
            ' Named unique constraint on wordid, not a primary key, as in the arabic table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnwordid}, false))
            Me.columnwordid.Unique = true
            Me.columnword.MaxLength = 50
            Me.columnroot.MaxLength = 50
            Me.columntheme.MaxLength = 50
            Me.columnmp.MaxLength = 50
            ' sens allows 150 characters here, compared with 50 in the arabic table.
            Me.columnsens.MaxLength = 150
            Me.columnilword.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewenglishRow() As englishRow
            Return CType(Me.NewRow,englishRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New englishRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(englishRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.englishRowChangedEvent) Is Nothing) Then
                RaiseEvent englishRowChanged(Me, New englishRowChangeEvent(CType(e.Row,englishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.englishRowChangingEvent) Is Nothing) Then
                RaiseEvent englishRowChanging(Me, New englishRowChangeEvent(CType(e.Row,englishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.englishRowDeletedEvent) Is Nothing) Then
                RaiseEvent englishRowDeleted(Me, New englishRowChangeEvent(CType(e.Row,englishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.englishRowDeletingEvent) Is Nothing) Then
                RaiseEvent englishRowDeleting(Me, New englishRowChangeEvent(CType(e.Row,englishRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveenglishRow(ByVal row As englishRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dictDataSet = New dictDataSet()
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
            attribute2.FixedValue = "englishDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class arabicRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once when the row is built. Every property reads its column through this field, so
        ''' it depends on the table's column fields being bound.
        ''' </summary>
        Private tablearabic As arabicDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearabic = CType(Me.Table,arabicDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wordid() As Integer
            Get
                ' A DBNull value fails the cast to Integer, and the InvalidCastException is
                ' rethrown as StrongTypingException. For example, reading wordid on a fresh row
                ' from NewarabicRow throws, so check IswordidNull first.
                Try 
                    Return CType(Me(Me.tablearabic.wordidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wordid' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off the value is boxed into the column. A wordid already used
                ' by another row fails the unique constraint once the row is in the table.
                Me(Me.tablearabic.wordidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property word() As String
            Get
                ' A DBNull word fails the String cast and comes back as StrongTypingException. Use
                ' IswordNull to test first.
                Try 
                    Return CType(Me(Me.tablearabic.wordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'word' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                ' A string longer than 50 characters is rejected by the column's MaxLength.
                Me(Me.tablearabic.wordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property root() As String
            Get
                ' Same DBNull rule as word. Test with IsrootNull first.
                Try 
                    Return CType(Me(Me.tablearabic.rootColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'root' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearabic.rootColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property theme() As String
            Get
                ' Same DBNull rule as word. Test with IsthemeNull first.
                Try 
                    Return CType(Me(Me.tablearabic.themeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'theme' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearabic.themeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp() As String
            Get
                ' Same DBNull rule as word. Test with IsmpNull first.
                Try 
                    Return CType(Me(Me.tablearabic.mpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearabic.mpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sens() As String
            Get
                ' Same DBNull rule as word. Test with IssensNull first.
                Try 
                    Return CType(Me(Me.tablearabic.sensColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sens' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearabic.sensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ilword() As Integer
            Get
                ' In this table ilword is an Integer, unlike in the english table. A DBNull value
                ' throws StrongTypingException.
                Try 
                    Return CType(Me(Me.tablearabic.ilwordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ilword' in table 'arabic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearabic.ilwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswordidNull() As Boolean
            ' The only safe test before reading wordid, since the getter throws on DBNull.
            Return Me.IsNull(Me.tablearabic.wordidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwordidNull()
            ' Writes DBNull rather than Nothing. A row added with a null wordid can still exist,
            ' because the unique constraint does not forbid null.
            Me(Me.tablearabic.wordidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswordNull() As Boolean
            ' Test before reading word.
            Return Me.IsNull(Me.tablearabic.wordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwordNull()
            ' Clears word to DBNull.
            Me(Me.tablearabic.wordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrootNull() As Boolean
            ' Test before reading root.
            Return Me.IsNull(Me.tablearabic.rootColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrootNull()
            Me(Me.tablearabic.rootColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthemeNull() As Boolean
            ' Test before reading theme.
            Return Me.IsNull(Me.tablearabic.themeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthemeNull()
            Me(Me.tablearabic.themeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmpNull() As Boolean
            ' Test before reading mp.
            Return Me.IsNull(Me.tablearabic.mpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmpNull()
            Me(Me.tablearabic.mpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssensNull() As Boolean
            ' Test before reading sens.
            Return Me.IsNull(Me.tablearabic.sensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsensNull()
            Me(Me.tablearabic.sensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsilwordNull() As Boolean
            ' Test before reading ilword.
            Return Me.IsNull(Me.tablearabic.ilwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetilwordNull()
            ' Clears ilword to DBNull.
            Me(Me.tablearabic.ilwordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class englishRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once when the row is built and used by every property to reach its column.
        ''' </summary>
        Private tableenglish As englishDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableenglish = CType(Me.Table,englishDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wordid() As Integer
            Get
                ' A DBNull wordid fails the Integer cast and is rethrown as StrongTypingException.
                ' Test with IswordidNull first.
                Try 
                    Return CType(Me(Me.tableenglish.wordidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wordid' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                ' A repeated wordid fails the unique constraint once the row is in the table.
                Me(Me.tableenglish.wordidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property word() As String
            Get
                ' A DBNull word is rethrown as StrongTypingException.
                Try 
                    Return CType(Me(Me.tableenglish.wordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'word' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                ' Values longer than 50 characters are rejected by MaxLength.
                Me(Me.tableenglish.wordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property root() As String
            Get
                Try 
                    Return CType(Me(Me.tableenglish.rootColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'root' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableenglish.rootColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property theme() As String
            Get
                Try 
                    Return CType(Me(Me.tableenglish.themeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'theme' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableenglish.themeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp() As String
            Get
                Try 
                    Return CType(Me(Me.tableenglish.mpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableenglish.mpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sens() As String
            Get
                Try 
                    ' A DBNull sens is rethrown as StrongTypingException. Unlike in the arabic
                    ' row, values up to 150 characters are accepted here.
                    Return CType(Me(Me.tableenglish.sensColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sens' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableenglish.sensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ilword() As String
            Get
                ' ilword is a String here, not an Integer as in the arabic row. A DBNull value is
                ' rethrown as StrongTypingException.
                Try 
                    Return CType(Me(Me.tableenglish.ilwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ilword' in table 'english' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableenglish.ilwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswordidNull() As Boolean
            ' Test before reading wordid, since its getter throws on DBNull.
            Return Me.IsNull(Me.tableenglish.wordidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwordidNull()
            ' Writes DBNull into wordid, which the unique constraint allows.
            Me(Me.tableenglish.wordidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswordNull() As Boolean
            Return Me.IsNull(Me.tableenglish.wordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwordNull()
            Me(Me.tableenglish.wordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrootNull() As Boolean
            Return Me.IsNull(Me.tableenglish.rootColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrootNull()
            Me(Me.tableenglish.rootColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthemeNull() As Boolean
            Return Me.IsNull(Me.tableenglish.themeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthemeNull()
            Me(Me.tableenglish.themeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmpNull() As Boolean
            Return Me.IsNull(Me.tableenglish.mpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmpNull()
            Me(Me.tableenglish.mpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssensNull() As Boolean
            Return Me.IsNull(Me.tableenglish.sensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsensNull()
            Me(Me.tableenglish.sensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsilwordNull() As Boolean
            ' Test before reading ilword.
            Return Me.IsNull(Me.tableenglish.ilwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetilwordNull()
            ' Clears ilword to DBNull.
            Me(Me.tableenglish.ilwordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class arabicRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that raised the event, exactly as the table's On handlers passed it.
        ''' </summary>
        Private eventRow As arabicRow
        
        ''' <summary>
        ''' The change kind from the underlying event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As arabicRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As arabicRow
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
    Public Class englishRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The english row that raised the event.
        ''' </summary>
        Private eventRow As englishRow
        
        ''' <summary>
        ''' The change kind copied from the underlying row event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As englishRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As englishRow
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
