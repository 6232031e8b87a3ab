Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the AAzienda table from Tables. InitClass sets it, and InitVars re-reads it by name,
    ''' so it stays Nothing when a deserialized schema had no table of that name.
    ''' </summary>
    Private tableAAzienda As AAziendaDataTable
    
    ''' <summary>
    ''' Points at the Clienti table. Like the other table fields it is refreshed only when InitVars
    ''' runs, which SchemaChanged triggers after a removal from Tables or Relations.
    ''' </summary>
    Private tableClienti As ClientiDataTable
    
    ''' <summary>
    ''' Points at the Collaboratori table, set and refreshed in the same order and by the same
    ''' lookup as the fields above.
    ''' </summary>
    Private tableCollaboratori As CollaboratoriDataTable
    
    ''' <summary>
    ''' Points at the Fornitori table and follows the same set-by-InitClass, re-read-by-InitVars
    ''' lifecycle.
    ''' </summary>
    Private tableFornitori As FornitoriDataTable
    
    ''' <summary>
    ''' Points at the AArticoli table, the fifth and last table that InitClass adds and InitVars
    ''' looks up.
    ''' </summary>
    Private tableAArticoli As AArticoliDataTable
    
    ''' <summary>
    ''' This is the backing store for the SchemaSerializationMode override. The initializer gives
    ''' IncludeSchema, and InitClass assigns the same value again through the property.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty BaseDataSet that holds the five typed tables, with their columns,
    ''' constraints and dataset settings, through InitClass. It then wires SchemaChanged to both
    ''' collections so that later removals rebind the table fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so setting the tables and properties is
        ' treated as one initialisation.
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections, so a removal from either Tables or Relations runs
        ' the same InitVars rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' MyBase.Tables is the same collection that the shadowing Tables property returns, so the
        ' handler sees changes made through either name.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the DataSet from a SerializationInfo. On the binary path the base has already
    ''' restored everything. On the XML path the schema string is read first, the rows second and
    ''' the handlers last, in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False as the third argument keeps the base constructor from building the schema
        ' itself on the XML path, because this constructor builds it below.
        MyBase.New(info, context, false)
        ' On the binary path the base constructor has already restored the tables. Each typed
        ' table's own serialization constructor has also bound its columns. So only the table
        ' fields are rebound here, with initTable set to False.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' InitVars(False) reads the five tables out of Tables by name. It leaves each table's
            ' column fields exactly as the table itself set them.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the schema-string handling and GetSerializationData, which only
            ' the XML path needs.
            Return
        End If
        ' The schema string saved under the XmlSchema key is used by both modes below. If the key
        ' is absent, GetValue throws a SerializationException before any table is built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In this mode the schema is first read into a plain DataSet, and each known table is
        ' re-created as its typed class. The typed copies carry only table-level settings and no
        ' columns. The Merge below then supplies the columns and any extra tables.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A throwaway plain DataSet receives the schema, so the stored table names and
            ' settings can be inspected before any typed table is added to this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The string is wrapped in a StringReader and an XmlTextReader. Only schema is read,
            ' so ds ends up with tables and columns but no rows.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table absent from the stored schema is skipped. Its field is then left as Nothing
            ' by InitVars, and its property returns Nothing.
            If (Not (ds.Tables("AAzienda")) Is Nothing) Then
                ' The typed table takes its name and table-level settings from the stored table.
                ' Its columns come later, from the Merge.
                MyBase.Tables.Add(New AAziendaDataTable(ds.Tables("AAzienda")))
            End If
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                ' Clienti is re-created the same way, only when the stored schema defined it.
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Collaboratori")) Is Nothing) Then
                ' Collaboratori is re-created the same way, only when the stored schema defined
                ' it.
                MyBase.Tables.Add(New CollaboratoriDataTable(ds.Tables("Collaboratori")))
            End If
            If (Not (ds.Tables("Fornitori")) Is Nothing) Then
                ' Fornitori is re-created the same way, only when the stored schema defined it.
                MyBase.Tables.Add(New FornitoriDataTable(ds.Tables("Fornitori")))
            End If
            If (Not (ds.Tables("AArticoli")) Is Nothing) Then
                ' AArticoli is re-created the same way. Its table class receives the stored table
                ' just like the four before it.
                MyBase.Tables.Add(New AArticoliDataTable(ds.Tables("AArticoli")))
            End If
            ' The stored dataset-level settings replace this instance's defaults. The typed tables
            ' skipped any CaseSensitive, Locale or Namespace value equal to the stored DataSet's,
            ' so they now inherit these from this instance, and copying the stored values makes
            ' the inherited values match again.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Example: the stored DataSet and its Clienti table both use it-IT. The
            ' ClientiDataTable constructor then sets no Locale, and this assignment gives the
            ' table it-IT through its DataSet.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is taken from the stored DataSet as well. With False, the unique
            ' ID constraints are not checked while rows arrive in GetSerializationData.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables must already be in Tables before this Merge, so it fills them by
            ' name instead of adding plain DataTables. A plain table under one of these names
            ' would make the CType in InitVars throw InvalidCastException. Here ds holds only
            ' schema, so only structure is merged, and rows arrive in GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This rebinds the column fields now that Merge has created the columns.
            Me.InitVars
        Else
            ' Without an included schema, the stored string is read into this instance directly
            ' instead of through a temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema is in place, so they land in the typed tables.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last. SchemaChanged reacts only to removals, so the adds above
        ' would not trigger it anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The same delegate instance is attached to both collections, as in the public
        ' constructor.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations returns MyBase.Relations through the shadowing property, so this attaches
        ' to the same collection the public constructor uses.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking up Tables("AAzienda"), so it reflects the last
    ''' InitClass or InitVars run. Browsable False keeps the table out of the property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AAzienda() As AAziendaDataTable
        Get
            Return Me.tableAAzienda
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached Clienti field. It is Nothing when a deserialized schema had no Clienti
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clienti() As ClientiDataTable
        Get
            Return Me.tableClienti
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached Collaboratori field. It may lag behind Tables only between a direct
    ''' change to Tables and the next InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Collaboratori() As CollaboratoriDataTable
        Get
            Return Me.tableCollaboratori
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached Fornitori field, bound by InitClass in a new instance and by InitVars
    ''' after loading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fornitori() As FornitoriDataTable
        Get
            Return Me.tableFornitori
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached AArticoli field. Its type is the AArticoliDataTable that InitClass
    ''' creates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AArticoli() As AArticoliDataTable
        Get
            Return Me.tableAArticoli
        End Get
    End Property
    
    ''' <summary>
    ''' The mode is Browsable and Visible, unlike the table properties, so the designer shows it and
    ''' writes it out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' This is backed by _schemaSerializationMode, which starts as IncludeSchema. It
            ' decides which branch the deserializing constructor and ReadXmlSerializable take.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any value is stored as given. InitClass resets it to IncludeSchema whenever the
            ' tables are rebuilt.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to hide it from designer serialization. It returns the same
    ''' collection, so reads through either name agree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows the base Relations for the same reason as Tables. It returns the base collection
    ''' unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' This rebuilds the five typed tables inside BeginInit and EndInit, matching the public
    ''' constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        ' InitClass assigns new table objects to all five fields and adds them to Tables. Tables
        ' must not already hold tables with these names, or Add throws DuplicateNameException.
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The clone's fields would still be unbound, so InitVars points them at the clone's own
        ' tables. SchemaSerializationMode is held in a private field, so it is copied explicitly.
        Dim cln As BaseDataSet = CType(MyBase.Clone,BaseDataSet)
        ' InitVars() passes True, so each table's column fields are rebound as well as the five
        ' table fields.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The designer does not write out the table collection. The five typed tables are rebuilt
        ' by InitClass in the constructor.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise left out of designer serialization.
        Return false
    End Function
    
    ''' <summary>
    ''' Loads this DataSet from XML when it is read as IXmlSerializable content. The branch comes
    ''' from the incoming XML through DetermineSchemaSerializationMode(reader), not from this
    ''' instance's current SchemaSerializationMode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables and Relations first. Adding a typed table whose name is already
            ' present would throw DuplicateNameException.
            Me.Reset
            ' ds receives the whole document. Its tables are then mirrored as typed tables in this
            ' instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the constructor path, ReadXml brings schema and rows together, so the Merge
            ' below also copies the data.
            ds.ReadXml(reader)
            ' Each typed table is created from the stored one only when the XML defined it. The
            ' others are not restored after Reset.
            If (Not (ds.Tables("AAzienda")) Is Nothing) Then
                MyBase.Tables.Add(New AAziendaDataTable(ds.Tables("AAzienda")))
            End If
            ' Clienti is added only if the XML defined it, in the same way as AAzienda.
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            ' Collaboratori is added only if the XML defined it.
            If (Not (ds.Tables("Collaboratori")) Is Nothing) Then
                MyBase.Tables.Add(New CollaboratoriDataTable(ds.Tables("Collaboratori")))
            End If
            ' Fornitori is added only if the XML defined it.
            If (Not (ds.Tables("Fornitori")) Is Nothing) Then
                MyBase.Tables.Add(New FornitoriDataTable(ds.Tables("Fornitori")))
            End If
            ' AArticoli is added only if the XML defined it. It is the last table in the fixed
            ' order used throughout this class.
            If (Not (ds.Tables("AArticoli")) Is Nothing) Then
                MyBase.Tables.Add(New AArticoliDataTable(ds.Tables("AArticoli")))
            End If
            ' The stored dataset-level settings replace this instance's settings before the Merge.
            ' After Reset, only the tables present in the XML exist in Tables.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, Merge copies ds's rows into the typed tables by name and
            ' adds any column or table they lack. Reset has emptied this instance, so no existing
            ' row is overwritten.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars() with True rebinds the table fields and every table's column fields to the
            ' columns that Merge has just created.
            Me.InitVars
        Else
            ' With the schema excluded, the XML is read into the existing typed tables. InitVars
            ' then rebinds the fields to whatever columns now exist.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object. It writes the schema to a memory
    ''' stream and parses it back. GetTypedDataSetSchema calls it on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' WriteXmlSchema writes table and column definitions only, never rows, so the stream holds
        ' just the schema document.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound after writing. Otherwise the reader would start at the end and
        ' find no schema.
        stream.Position = 0
        ' The Nothing validation handler means a schema error raises an exception instead of being
        ' reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' This overload is used after Merge, ReadXml, Clone and removals. It always asks for full
    ''' rebinding, including each table's columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes the five table fields from Tables by name, in the same order InitClass adds them.
    ''' With initTable True, it also refreshes the column fields of each table it found.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The CType gives Nothing when no table has this name. It throws InvalidCastException when
        ' the table exists but is not the typed class.
        Me.tableAAzienda = CType(MyBase.Tables("AAzienda"),AAziendaDataTable)
        ' With initTable False, column binding is skipped. That suits tables whose columns were
        ' already bound during their own deserialization.
        If (initTable = true) Then
            ' A table missing from Tables leaves its field Nothing. This check then skips its
            ' column rebind instead of failing.
            If (Not (Me.tableAAzienda) Is Nothing) Then
                Me.tableAAzienda.InitVars
            End If
        End If
        ' Clienti follows the same lookup, cast and optional column rebind as AAzienda.
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        ' Collaboratori goes through the same lookup, cast and optional rebind.
        Me.tableCollaboratori = CType(MyBase.Tables("Collaboratori"),CollaboratoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCollaboratori) Is Nothing) Then
                Me.tableCollaboratori.InitVars
            End If
        End If
        ' Fornitori goes through the same lookup, cast and optional rebind.
        Me.tableFornitori = CType(MyBase.Tables("Fornitori"),FornitoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornitori) Is Nothing) Then
                Me.tableFornitori.InitVars
            End If
        End If
        ' AArticoli is looked up last. A plain table under this name would make the cast throw, as
        ' for the other four.
        Me.tableAArticoli = CType(MyBase.Tables("AArticoli"),AArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAArticoli) Is Nothing) Then
                Me.tableAArticoli.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' The tables are added in this fixed order, so Tables(0) through Tables(4) are AAzienda,
        ' Clienti, Collaboratori, Fornitori and AArticoli.
        Me.DataSetName = "BaseDataSet"
        ' An empty Prefix writes the DataSet's elements without a namespace prefix.
        Me.Prefix = ""
        ' This Namespace is also the one that GetTypedDataSetSchema puts on its wildcard, read
        ' from a fresh instance built by this method.
        Me.Namespace = "http://tempuri.org/BaseDataSet.xsd"
        ' With EnforceConstraints True, the unique constraint on each table's ID column is checked
        ' as rows are added or changed.
        Me.EnforceConstraints = true
        ' The mode is set through the property, so it lands in _schemaSerializationMode.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created by its parameterless constructor, which names the table and builds
        ' its columns before it is added here.
        Me.tableAAzienda = New AAziendaDataTable()
        ' Once added, a table that has not set its own Locale or CaseSensitive inherits this
        ' DataSet's values.
        MyBase.Tables.Add(Me.tableAAzienda)
        Me.tableClienti = New ClientiDataTable()
        ' Clienti becomes Tables(1). Its field is assigned before Add, so it is set even while the
        ' add is in progress.
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableCollaboratori = New CollaboratoriDataTable()
        ' Collaboratori becomes Tables(2).
        MyBase.Tables.Add(Me.tableCollaboratori)
        Me.tableFornitori = New FornitoriDataTable()
        ' Fornitori becomes Tables(3).
        MyBase.Tables.Add(Me.tableFornitori)
        Me.tableAArticoli = New AArticoliDataTable()
        ' AArticoli becomes Tables(4), the last table, which completes the set that InitVars
        ' expects.
        MyBase.Tables.Add(Me.tableAArticoli)
    End Sub
    
    ''' <summary>
    ''' Each typed table property is excluded from designer serialization for the same reason as
    ''' Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAAzienda() As Boolean
        ' Always False, so the AAzienda property is never written into designer code.
        Return false
    End Function
    
    ''' <summary>
    ''' The designer finds this method through its ShouldSerialize name prefix followed by the
    ''' property name Clienti.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClienti() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matched to the Collaboratori property by the same naming rule. Its False result keeps that
    ''' property out of designer code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCollaboratori() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matched to the Fornitori property by name. It returns False as its siblings do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFornitori() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matched to the AArticoli property by name. It returns False as its siblings do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAArticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. After a table or relation is removed, the typed fields
        ' could still point at detached objects. InitVars re-reads them by name and sets a field
        ' to Nothing when its table is gone.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' InitVars() also rebinds columns, so removing a single relation re-reads every column
            ' of every table as well.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute on BaseDataSet names this method, so XML serialization calls
    ''' it to describe the type. It registers the DataSet's schema in xs and returns the complex
    ''' type that refers to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh BaseDataSet is built on each call only to produce the schema.
        Dim ds As BaseDataSet = New BaseDataSet()
        ' The same complex type object is returned on both exits, whether dsSchema is added or a
        ' matching schema already present is kept.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type is a wildcard that accepts any element in the DataSet's
        ' namespace. The full table definitions travel in dsSchema, which is added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The namespace comes from a freshly built instance, so it is the one InitClass sets.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Each call builds a new XmlSchema object, so comparing references with the schemas
        ' already in xs could never match. The comparison below therefore uses written bytes.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If a schema that is byte-for-byte identical is already in the set under the same target
        ' namespace, the type is returned without adding a duplicate. A schema in that namespace
        ' with any difference does not count, and dsSchema is then added alongside it.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds the new schema's bytes and is written once. s2 is refilled for each
            ' candidate in the same namespace.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is serialized once, outside the loop, because it does not change
                ' between candidates.
                dsSchema.Write(s1)
                ' xs.Schemas(namespace) yields only the schemas already in the set for this target
                ' namespace, so schemas of other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate schema, so it is emptied first. Otherwise
                    ' the bytes of the previous candidate would stay in front and no later schema
                    ' could match.
                    s2.SetLength(0)
                    ' The candidate is written with the same XmlSchema.Write call as dsSchema, so
                    ' the two byte streams are comparable.
                    schema.Write(s2)
                    ' Schemas of different byte length cannot be identical, so the byte scan runs
                    ' only on equal lengths. Equal lengths also mean s2 cannot run out before s1
                    ' during the scan.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because Write left each one positioned at its
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop body is empty because the condition does the work: each test
                        ' reads one byte from both streams and moves both forward. It stops at the
                        ' first mismatch or when s1 is used up. Only a full pass leaves
                        ' s1.Position equal to s1.Length, as checked below.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block also runs on the early Return inside the loop, so both streams
                ' are closed on every exit.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when the namespace is not yet in xs or no candidate passed the
        ' comparison. The schema is then added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AAziendaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AAziendaRow)
        
        ''' <summary>
        ''' The column fields cache this table's DataColumn objects, so the column properties need
        ''' no lookup. InitClass fills them when it builds the columns, and InitVars re-reads them
        ''' after deserialization or Clone.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the column stored as Ragione sociale, a String column that follows ID.
        ''' </summary>
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnCellulare As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnCodice_fiscale As Global.System.Data.DataColumn
        
        Private columnPartita_IVA As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Capitale sociale is created as a String column, so its values are stored as text with no
        ''' numeric check.
        ''' </summary>
        Private columnCapitale_sociale As Global.System.Data.DataColumn
        
        Private columnN_istrizione_al_tribunale As Global.System.Data.DataColumn
        
        Private columnTribunale_di As Global.System.Data.DataColumn
        
        Private columnN_iscrizione_cciaa As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Logo is created as a String column, like every column of this table except ID.
        ''' </summary>
        Private columnLogo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty AAzienda table with its 19 columns and the primary key on ID.
        ''' BaseDataSet.InitClass creates its first table this way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, so BaseDataSet.InitVars can later find this table
            ' under AAzienda.
            Me.TableName = "AAzienda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies only table-level settings and no columns or rows, and it
            ' does not call InitClass. The table passed in must belong to a DataSet, because its
            ' DataSet properties are read.
            MyBase.New
            ' The stored name is kept as it is. BaseDataSet passes only a table it found under
            ' AAzienda, so the names agree.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the DataSet's
            ' values. Otherwise the new table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two equal cultures count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, unlike the three
            ' settings compared above.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only sizes the initial row storage. It sets no limit on the number
            ' of rows.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This is the runtime serialization constructor for the table. It relies on the base to
        ''' recreate columns before any field is bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the columns, and InitVars then binds the fields to
            ' them.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like every column property below, this returns the cached field. It is Nothing until
        ''' InitClass or InitVars has bound it, and after a column is replaced it stays stale until
        ''' InitVars runs again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column stored as Ragione sociale, with a space in place of the underscore in
        ''' the property name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellulareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column stored as Codice fiscale. The underscore in the name stands for that
        ''' space.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_fiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_fiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Partita_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Capitale_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapitale_sociale
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column stored as N istrizione al tribunale, under the same
        ''' underscore-for-space naming.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_istrizione_al_tribunaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_istrizione_al_tribunale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tribunale_diColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTribunale_di
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_iscrizione_cciaaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_iscrizione_cciaa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows that are marked deleted but not yet accepted.
        ''' Browsable False keeps it out of the property grid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' This default property makes table(i) return the i-th row already cast to AAziendaRow.
        ''' The cast holds because NewRowFromBuilder creates only that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AAziendaRow
            Get
                ' Rows are indexed by position. An index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),AAziendaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base class has raised its own RowChanging event.
        ''' </summary>
        Public Event AAziendaRowChanging As AAziendaRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once a change to an AAzienda row has been applied.
        ''' </summary>
        Public Event AAziendaRowChanged As AAziendaRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted.
        ''' </summary>
        Public Event AAziendaRowDeleting As AAziendaRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the row is marked deleted.
        ''' </summary>
        Public Event AAziendaRowDeleted As AAziendaRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by this table's NewRow. The overload below builds and adds such a row
        ''' from field values in one call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAAziendaRow(ByVal row As AAziendaRow)
            ' Rows.Add throws if the row belongs to another table or is already in this one. A
            ' duplicate ID breaks the unique constraint while constraints are enforced.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one step, then returns it so the caller can read the ID
        ''' it received from the auto-increment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAAziendaRow( _
                    ByVal Ragione_sociale As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Citta As String,  _
                    ByVal Provincia As String,  _
                    ByVal Nazione As String,  _
                    ByVal Telefono As String,  _
                    ByVal Fax As String,  _
                    ByVal Cellulare As String,  _
                    ByVal Email As String,  _
                    ByVal Web As String,  _
                    ByVal Codice_fiscale As String,  _
                    ByVal Partita_IVA As String,  _
                    ByVal Capitale_sociale As String,  _
                    ByVal N_istrizione_al_tribunale As String,  _
                    ByVal Tribunale_di As String,  _
                    ByVal N_iscrizione_cciaa As String,  _
                    ByVal Logo As String) As AAziendaRow
            ' NewRow calls NewRowFromBuilder, so the cast to AAziendaRow succeeds. The row is
            ' detached until the Add below.
            Dim rowAAziendaRow As AAziendaRow = CType(Me.NewRow,AAziendaRow)
            ' The array order must match the column order: ID first, then the 18 parameters.
            ' Nothing in the ID slot leaves that column to its default or auto-increment value.
            ' Every other value, including Capitale_sociale and Logo, is passed as a String.
            Dim columnValuesArray() As Object = New Object() {Nothing, Ragione_sociale, Indirizzo, CAP, Citta, Provincia, Nazione, Telefono, Fax, Cellulare, Email, Web, Codice_fiscale, Partita_IVA, Capitale_sociale, N_istrizione_al_tribunale, Tribunale_di, N_iscrizione_cciaa, Logo}
            ' A value that a column cannot take makes this assignment throw before the row is
            ' added.
            rowAAziendaRow.ItemArray = columnValuesArray
            ' Adding raises the changing and changed events with action Add, and the typed events
            ' forward them.
            Me.Rows.Add(rowAAziendaRow)
            Return rowAAziendaRow
        End Function
        
        ''' <summary>
        ''' The UniqueConstraint that InitClass adds with its last argument True makes ID the
        ''' primary key, which Rows.Find relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As AAziendaRow
            ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException
            ' without one. It returns Nothing when no row has this ID.
            Return CType(Me.Rows.Find(New Object() {ID}),AAziendaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The clone gets its own columns, so its fields are rebound to them.
            Dim cln As AAziendaDataTable = CType(MyBase.Clone,AAziendaDataTable)
            ' InitVars is called on the clone, not on Me, so this table's own column fields are
            ' left untouched.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class keeps tables made by the base Clone typed, so the CType in
            ' Clone succeeds.
            Return New AAziendaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The columns are looked up by their stored names, which contain spaces where the
            ' fields use underscores. A renamed or missing column leaves its field as Nothing
            ' without any error.
            Me.columnID = MyBase.Columns("ID")
            ' Ragione sociale is looked up by its stored name. The same rule applies to the other
            ' spaced names below.
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWeb = MyBase.Columns("Web")
            ' Codice fiscale and Partita IVA are stored with spaces, so the literal names must
            ' match the column names exactly.
            Me.columnCodice_fiscale = MyBase.Columns("Codice fiscale")
            Me.columnPartita_IVA = MyBase.Columns("Partita IVA")
            ' The names from Capitale sociale onward are looked up in the same way, each with
            ' spaces in place of the field's underscores.
            Me.columnCapitale_sociale = MyBase.Columns("Capitale sociale")
            Me.columnN_istrizione_al_tribunale = MyBase.Columns("N istrizione al tribunale")
            Me.columnTribunale_di = MyBase.Columns("Tribunale di")
            Me.columnN_iscrizione_cciaa = MyBase.Columns("N iscrizione cciaa")
            ' Logo is the last column and the last field bound. A missing Logo column leaves only
            ' this field Nothing.
            Me.columnLogo = MyBase.Columns("Logo")
        End Sub
        
        ''' <summary>
        ''' Builds the 19 columns in the order that the value array of AddAAziendaRow expects, then
        ''' makes ID a negative auto-increment primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in XML output. ID is the
            ' only Integer column of this table.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' Ragione sociale is the second column, which matches the second slot of the
            ' AddAAziendaRow value array.
            Me.columnRagione_sociale = New Global.System.Data.DataColumn("Ragione sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagione_sociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCellulare = New Global.System.Data.DataColumn("Cellulare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnCodice_fiscale = New Global.System.Data.DataColumn("Codice fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_fiscale)
            Me.columnPartita_IVA = New Global.System.Data.DataColumn("Partita IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita_IVA)
            Me.columnCapitale_sociale = New Global.System.Data.DataColumn("Capitale sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitale_sociale)
            Me.columnN_istrizione_al_tribunale = New Global.System.Data.DataColumn("N istrizione al tribunale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_istrizione_al_tribunale)
            Me.columnTribunale_di = New Global.System.Data.DataColumn("Tribunale di", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTribunale_di)
            Me.columnN_iscrizione_cciaa = New Global.System.Data.DataColumn("N iscrizione cciaa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_iscrizione_cciaa)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Seed -1 and step -1 give new rows the IDs -1, -2, -3 and so on. These negative
            ' values cannot equal any positive ID already loaded into the table.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' AllowDBNull False means a row cannot be added with ID empty. The auto-increment
            ' normally fills it.
            Me.columnID.AllowDBNull = false
            ' Unique states again what the primary-key constraint already enforces on ID.
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Makes NewRow and row loading produce AAziendaRow objects, so every cast to AAziendaRow
        ''' in this class holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AAziendaRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type to the base class. It must agree with the type that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AAziendaRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged event run before
        ''' AAziendaRowChanged. The typed arguments wrap the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AAziendaRowChanged(Me, New AAziendaRowChangeEvent(CType(e.Row,AAziendaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Calls the base first, so RowChanging handlers run before AAziendaRowChanging. An
        ''' exception in either handler stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AAziendaRowChanging(Me, New AAziendaRowChangeEvent(CType(e.Row,AAziendaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Calls the base first, so RowDeleted handlers run before the typed AAziendaRowDeleted
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AAziendaRowDeleted(Me, New AAziendaRowChangeEvent(CType(e.Row,AAziendaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Calls the base first, so RowDeleting handlers run before the typed AAziendaRowDeleting
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AAziendaRowDeleting(Me, New AAziendaRowChangeEvent(CType(e.Row,AAziendaRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClientiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientiRow)
        
        ''' <summary>
        ''' These are the column fields of the Clienti table, 22 in all. It has Codice, AutDatiPers,
        ''' Banca, Codice IBAN, Codice BIC, CCIAA, Registro IVA and Note in place of the last five
        ''' AAzienda columns.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Codice is the second column, right after ID, and is stored as a String.
        ''' </summary>
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnCellulare As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AutDatiPers holds the only Boolean column of this table. Every other column besides ID
        ''' is a String.
        ''' </summary>
        Private columnAutDatiPers As Global.System.Data.DataColumn
        
        Private columnCodice_fiscale As Global.System.Data.DataColumn
        
        Private columnPartita_IVA As Global.System.Data.DataColumn
        
        Private columnBanca As Global.System.Data.DataColumn
        
        Private columnCodice_IBAN As Global.System.Data.DataColumn
        
        Private columnCodice_BIC As Global.System.Data.DataColumn
        
        Private columnCCIAA As Global.System.Data.DataColumn
        
        Private columnRegistro_IVA As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty Clienti table with its 22 columns and the ID primary key, as
        ''' BaseDataSet.InitClass does for Tables(1).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, so BaseDataSet.InitVars finds this table by the
            ' name Clienti.
            Me.TableName = "Clienti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This is called from the IncludeSchema paths of BaseDataSet with a table from the
        ''' temporary DataSet, so table.DataSet is set when its properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only a CaseSensitive value that differs from the stored DataSet is set. Otherwise
            ' this table keeps following BaseDataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared as strings, as in the AAziendaDataTable copy constructor.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied as they are, without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field. It is Nothing until InitClass or InitVars
        ''' has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellulareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Boolean AutDatiPers column, bound by the name AutDatiPers with no spaces to
        ''' translate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutDatiPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutDatiPers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_fiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_fiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Partita_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanca
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column stored as Codice IBAN. The property name uses an underscore for the
        ''' space.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_IBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_BIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCIAA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Registro_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistro_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base RowChanging event.
        ''' </summary>
        Public Event ClientiRowChanging As ClientiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event.
        ''' </summary>
        Public Event ClientiRowChanged As ClientiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, after the base RowDeleting event.
        ''' </summary>
        Public Event ClientiRowDeleting As ClientiRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the base RowDeleted event.
        ''' </summary>
        Public Event ClientiRowDeleted As ClientiRowChangeEventHandler
        
        ''' <summary>
        ''' BaseDataSet.InitVars calls this when initTable is True. A column renamed or dropped by a
        ''' loaded schema leaves its field Nothing without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            ' Names with spaces, such as Ragione sociale here and Codice IBAN below, must be
            ' written exactly as the stored column names.
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWeb = MyBase.Columns("Web")
            ' AutDatiPers is looked up by its exact stored name, which has no spaces.
            Me.columnAutDatiPers = MyBase.Columns("AutDatiPers")
            Me.columnCodice_fiscale = MyBase.Columns("Codice fiscale")
            Me.columnPartita_IVA = MyBase.Columns("Partita IVA")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnCodice_IBAN = MyBase.Columns("Codice IBAN")
            Me.columnCodice_BIC = MyBase.Columns("Codice BIC")
            Me.columnCCIAA = MyBase.Columns("CCIAA")
            Me.columnRegistro_IVA = MyBase.Columns("Registro IVA")
            ' Note is the last column looked up. The order here matches InitClass but is not
            ' required for lookup by name.
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        ''' <summary>
        ''' Builds the 22 columns in a fixed order, then makes ID a negative auto-increment primary
        ''' key as in the other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' ID is the only Integer column. MappingType.Element writes it and every other column
            ' as an XML child element.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnRagione_sociale = New Global.System.Data.DataColumn("Ragione sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagione_sociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCellulare = New Global.System.Data.DataColumn("Cellulare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            ' AutDatiPers is typed Boolean, so a value given to it must convert to True or False.
            Me.columnAutDatiPers = New Global.System.Data.DataColumn("AutDatiPers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutDatiPers)
            Me.columnCodice_fiscale = New Global.System.Data.DataColumn("Codice fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_fiscale)
            Me.columnPartita_IVA = New Global.System.Data.DataColumn("Partita IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita_IVA)
            Me.columnBanca = New Global.System.Data.DataColumn("Banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanca)
            Me.columnCodice_IBAN = New Global.System.Data.DataColumn("Codice IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_IBAN)
            Me.columnCodice_BIC = New Global.System.Data.DataColumn("Codice BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_BIC)
            Me.columnCCIAA = New Global.System.Data.DataColumn("CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCIAA)
            Me.columnRegistro_IVA = New Global.System.Data.DataColumn("Registro IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistro_IVA)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            ' The True argument makes this constraint the primary key of Clienti.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Seed -1 and step -1 give new Clienti rows the IDs -1, -2, -3 and so on.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' AllowDBNull False forbids an empty ID. The auto-increment fills it for new rows.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Makes NewRow produce ClientiRow objects, so the casts in the event overrides below hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientiRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports ClientiRow as the row type, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientiRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so RowChanged handlers see the change before ClientiRowChanged
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ClientiRowChanged(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, so RowChanging handlers see the change before ClientiRowChanging
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ClientiRowChanging(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, so RowDeleted handlers run before ClientiRowDeleted handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ClientiRowDeleted(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, so RowDeleting handlers run before ClientiRowDeleting handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ClientiRowDeleting(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CollaboratoriDataTable
        Inherits Global.System.Data.TypedTableBase(Of CollaboratoriRow)
        
        ''' <summary>
        ''' These are the column fields of the Collaboratori table. It has the same 22 column names,
        ''' types and order as ClientiDataTable.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnCellulare As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AutDatiPers is the Boolean column here too. The rest besides ID are Strings.
        ''' </summary>
        Private columnAutDatiPers As Global.System.Data.DataColumn
        
        Private columnCodice_fiscale As Global.System.Data.DataColumn
        
        Private columnPartita_IVA As Global.System.Data.DataColumn
        
        Private columnBanca As Global.System.Data.DataColumn
        
        Private columnCodice_IBAN As Global.System.Data.DataColumn
        
        Private columnCodice_BIC As Global.System.Data.DataColumn
        
        Private columnCCIAA As Global.System.Data.DataColumn
        
        Private columnRegistro_IVA As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty Collaboratori table with its columns and the ID primary key, as
        ''' BaseDataSet.InitClass does for Tables(2).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name must be Collaboratori for BaseDataSet.InitVars to find and cast this table.
            Me.TableName = "Collaboratori"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This is called from the IncludeSchema paths of BaseDataSet. It copies table-level
        ''' settings only, and Merge adds the columns afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when it differs from the stored DataSet's value, so the
            ' table otherwise follows BaseDataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The Locale comparison uses the culture names as strings.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is set only when it differs from the stored DataSet's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached ID column. It is Nothing until InitClass or InitVars has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellulareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Boolean AutDatiPers column of Collaboratori.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutDatiPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutDatiPers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_fiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_fiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Partita_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_IBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_BIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCIAA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Registro_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistro_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base RowChanging event.
        ''' </summary>
        Public Event CollaboratoriRowChanging As CollaboratoriRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event.
        ''' </summary>
        Public Event CollaboratoriRowChanged As CollaboratoriRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, after the base RowDeleting event.
        ''' </summary>
        Public Event CollaboratoriRowDeleting As CollaboratoriRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the base RowDeleted event.
        ''' </summary>
        Public Event CollaboratoriRowDeleted As CollaboratoriRowChangeEventHandler
        
        ''' <summary>
        ''' Rebinds the 22 column fields by their stored names. A missing column leaves its field
        ''' Nothing without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnAutDatiPers = MyBase.Columns("AutDatiPers")
            ' Codice fiscale and Partita IVA are stored with spaces. The fields use underscores in
            ' their place.
            Me.columnCodice_fiscale = MyBase.Columns("Codice fiscale")
            Me.columnPartita_IVA = MyBase.Columns("Partita IVA")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnCodice_IBAN = MyBase.Columns("Codice IBAN")
            Me.columnCodice_BIC = MyBase.Columns("Codice BIC")
            Me.columnCCIAA = MyBase.Columns("CCIAA")
            Me.columnRegistro_IVA = MyBase.Columns("Registro IVA")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        ''' <summary>
        ''' Builds the 22 columns in the same order as ClientiDataTable, then makes ID a negative
        ''' auto-increment primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' ID is the only Integer column, and each column maps to an XML element.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnRagione_sociale = New Global.System.Data.DataColumn("Ragione sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagione_sociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCellulare = New Global.System.Data.DataColumn("Cellulare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            ' AutDatiPers is typed Boolean, like its counterpart in Clienti.
            Me.columnAutDatiPers = New Global.System.Data.DataColumn("AutDatiPers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutDatiPers)
            Me.columnCodice_fiscale = New Global.System.Data.DataColumn("Codice fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_fiscale)
            Me.columnPartita_IVA = New Global.System.Data.DataColumn("Partita IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita_IVA)
            Me.columnBanca = New Global.System.Data.DataColumn("Banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanca)
            Me.columnCodice_IBAN = New Global.System.Data.DataColumn("Codice IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_IBAN)
            Me.columnCodice_BIC = New Global.System.Data.DataColumn("Codice BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_BIC)
            Me.columnCCIAA = New Global.System.Data.DataColumn("CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCIAA)
            Me.columnRegistro_IVA = New Global.System.Data.DataColumn("Registro IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistro_IVA)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            ' The True argument makes this constraint the primary key of Collaboratori.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Seed -1 and step -1 give new Collaboratori rows the IDs -1, -2, -3 and so on.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Makes NewRow produce CollaboratoriRow objects, so the casts in the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CollaboratoriRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports CollaboratoriRow as the row type, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CollaboratoriRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, then CollaboratoriRowChanged is raised with the same row and
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CollaboratoriRowChanged(Me, New CollaboratoriRowChangeEvent(CType(e.Row,CollaboratoriRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, then CollaboratoriRowChanging is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CollaboratoriRowChanging(Me, New CollaboratoriRowChangeEvent(CType(e.Row,CollaboratoriRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, then CollaboratoriRowDeleted is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CollaboratoriRowDeleted(Me, New CollaboratoriRowChangeEvent(CType(e.Row,CollaboratoriRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, then CollaboratoriRowDeleting is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CollaboratoriRowDeleting(Me, New CollaboratoriRowChangeEvent(CType(e.Row,CollaboratoriRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FornitoriDataTable
        Inherits Global.System.Data.TypedTableBase(Of FornitoriRow)
        
        ''' <summary>
        ''' These are the column fields of the Fornitori table. It has the same 22 column names,
        ''' types and order as ClientiDataTable and CollaboratoriDataTable.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnCellulare As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AutDatiPers is again the only Boolean column.
        ''' </summary>
        Private columnAutDatiPers As Global.System.Data.DataColumn
        
        Private columnCodice_fiscale As Global.System.Data.DataColumn
        
        Private columnPartita_IVA As Global.System.Data.DataColumn
        
        Private columnBanca As Global.System.Data.DataColumn
        
        Private columnCodice_IBAN As Global.System.Data.DataColumn
        
        Private columnCodice_BIC As Global.System.Data.DataColumn
        
        Private columnCCIAA As Global.System.Data.DataColumn
        
        Private columnRegistro_IVA As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty Fornitori table with its columns and the ID primary key, as
        ''' BaseDataSet.InitClass does for Tables(3).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name must be Fornitori for BaseDataSet.InitVars to find and cast this table.
            Me.TableName = "Fornitori"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This is called from the IncludeSchema paths of BaseDataSet with a table from a DataSet,
        ''' so table.DataSet can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when it differs from the stored DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The Locale comparison uses the culture names as strings.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is set only when it differs from the stored DataSet's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached ID column. It is Nothing until InitClass or InitVars has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellulareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Boolean AutDatiPers column of Fornitori.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutDatiPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutDatiPers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_fiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_fiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Partita_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_IBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_BIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCIAA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Registro_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistro_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base RowChanging event.
        ''' </summary>
        Public Event FornitoriRowChanging As FornitoriRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event.
        ''' </summary>
        Public Event FornitoriRowChanged As FornitoriRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, after the base RowDeleting event.
        ''' </summary>
        Public Event FornitoriRowDeleting As FornitoriRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the base RowDeleted event.
        ''' </summary>
        Public Event FornitoriRowDeleted As FornitoriRowChangeEventHandler
        
        ''' <summary>
        ''' Rebinds the 22 column fields by their stored names. A missing column leaves its field
        ''' Nothing without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnAutDatiPers = MyBase.Columns("AutDatiPers")
            Me.columnCodice_fiscale = MyBase.Columns("Codice fiscale")
            Me.columnPartita_IVA = MyBase.Columns("Partita IVA")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnCodice_IBAN = MyBase.Columns("Codice IBAN")
            Me.columnCodice_BIC = MyBase.Columns("Codice BIC")
            Me.columnCCIAA = MyBase.Columns("CCIAA")
            Me.columnRegistro_IVA = MyBase.Columns("Registro IVA")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        ''' <summary>
        ''' Builds the same 22 columns as the other two tables with this layout, then makes ID a
        ''' negative auto-increment primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnRagione_sociale = New Global.System.Data.DataColumn("Ragione sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagione_sociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCellulare = New Global.System.Data.DataColumn("Cellulare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            ' AutDatiPers is typed Boolean, like its counterparts in the other two tables with
            ' this layout.
            Me.columnAutDatiPers = New Global.System.Data.DataColumn("AutDatiPers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutDatiPers)
            Me.columnCodice_fiscale = New Global.System.Data.DataColumn("Codice fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_fiscale)
            Me.columnPartita_IVA = New Global.System.Data.DataColumn("Partita IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita_IVA)
            Me.columnBanca = New Global.System.Data.DataColumn("Banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanca)
            Me.columnCodice_IBAN = New Global.System.Data.DataColumn("Codice IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_IBAN)
            Me.columnCodice_BIC = New Global.System.Data.DataColumn("Codice BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_BIC)
            Me.columnCCIAA = New Global.System.Data.DataColumn("CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCIAA)
            Me.columnRegistro_IVA = New Global.System.Data.DataColumn("Registro IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistro_IVA)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            ' The True argument makes this constraint the primary key of Fornitori.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Seed -1 and step -1 give new Fornitori rows the IDs -1, -2, -3 and so on.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Makes NewRow produce FornitoriRow objects, so the casts in the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FornitoriRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports FornitoriRow as the row type, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FornitoriRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, then FornitoriRowChanged is raised with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FornitoriRowChanged(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, then FornitoriRowChanging is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FornitoriRowChanging(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, then FornitoriRowDeleted is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FornitoriRowDeleted(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base runs first, then FornitoriRowDeleting is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FornitoriRowDeleting(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
        End Sub
    End Class
    
End Class
