Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CTM_WCFImportTran
    
    ''' <summary>
    ''' Typed DataSet holding five independent tables with no relations between them. It is written
    ''' to XML under the root element CTM. With the default IncludeSchema mode the schema travels
    ''' with the rows, and the reading side builds only the tables it finds in the stream.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("CTM"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class CTM
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Holds the typed ContactPersonCALSAVO table. InitClass assigns it while building the
        ''' dataset, InitVars reassigns it by a name lookup in Tables, and the ContactPersonCALSAVO
        ''' property returns it unchanged. It can therefore be Nothing after a removal has triggered
        ''' a rebind, or after a read whose stream had no table of that name.
        ''' </summary>
        Private tableContactPersonCALSAVO As ContactPersonCALSAVODataTable
        
        ''' <summary>
        ''' Follows the same lifecycle as the field above, for OMSTokenActivityLog. InitClass
        ''' assigns it, InitVars refreshes it, and the OMSTokenActivityLog property returns it as
        ''' stored.
        ''' </summary>
        Private tableOMSTokenActivityLog As OMSTokenActivityLogDataTable
        
        ''' <summary>
        ''' Holds the ClientCALSAVO table, keyed by a single text column of at most 11 characters.
        ''' InitClass and InitVars set it in the same way as the other table fields.
        ''' </summary>
        Private tableClientCALSAVO As ClientCALSAVODataTable
        
        ''' <summary>
        ''' Holds the OMSPositionTrn table. It has fourteen columns, and its qTranID key is a Long
        ''' filled from a local negative counter.
        ''' </summary>
        Private tableOMSPositionTrn As OMSPositionTrnDataTable
        
        ''' <summary>
        ''' Holds the CTMPositionTrn table, the widest of the five with twenty-five columns. Its
        ''' key, qCTMID, is an Integer, not a Long like the keys of the other two counter-keyed
        ''' tables.
        ''' </summary>
        Private tableCTMPositionTrn As CTMPositionTrnDataTable
        
        ''' <summary>
        ''' IncludeSchema by default, and InitClass sets the same value again. The deserializing
        ''' constructor and ReadXmlSerializable take whatever mode the incoming stream reports.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty dataset in which all five typed tables already exist, so every table
        ''' property is non-Nothing right after construction. Rows are added afterwards, for example
        ''' through the Add...Row methods or a read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The parameterless base constructor leaves the table and relation collections empty.
            ' InitClass below supplies the tables and the dataset's identity settings.
            MyBase.New
            ' BeginInit and EndInit wrap the build so that the tables and constraints from
            ' InitClass are set up as one initialisation.
            Me.BeginInit
            ' Sets the dataset name, prefix, namespace, constraint enforcement and serialization
            ' mode. It then creates the five tables, adds them to Tables and stores each in its
            ' field, all in one pass.
            Me.InitClass
            ' One handler serves both collections. It keeps the typed table fields valid when a
            ' table or relation is removed.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Subscribing through MyBase attaches the handler to the real collection. Changes made
            ' through the shadowing Tables property therefore reach it as well, because that
            ' property returns this same object.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Relations are watched even though InitClass defines none. A relation that a read or
            ' merge brings in and later removes still causes a full rebind of the table fields.
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' Closes the BeginInit block opened above. Constraint and table initialisation held
            ' back during BeginInit are completed here, so the dataset is fully usable only after
            ' this line.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The runtime calls this constructor to deserialize a CTM from a SerializationInfo.
        ''' IsBinarySerialized chooses between two rebuild paths: a short binary path that returns
        ''' early, and an XML path that reads the schema string first and the rows afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Passing False tells the base constructor not to build the schema from the stream.
            ' This constructor builds it below instead, so only the tables found in the stream end
            ' up in the dataset.
            MyBase.New(info, context, false)
            ' In binary form each table comes back through its own serialization constructor,
            ' which calls InitVars for its columns. So only the five table fields are rebound here
            ' with InitVars(False), and the method returns before any XmlSchema entry is read.
            If (Me.IsBinarySerialized(info, context) = true) Then
                ' False skips each table's own InitVars, so only the five table fields are looked
                ' up by name. This step relies on the tables already being present in Tables when
                ' the base constructor returns.
                Me.InitVars(false)
                ' The binary path attaches the same SchemaChanged handler as the XML path. It must
                ' do so here, because the Return below skips the subscription at the end of the
                ' constructor.
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                ' Both collections share the one handler. Removing either a table or a relation
                ' after deserialization then rebinds the fields, in the same way as for an
                ' instance built with New.
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' The early return also skips GetSerializationData and the XmlSchema lookup.
                ' Neither applies to binary form, where no schema string is stored.
                Return
            End If
            ' The XML form keeps the schema as a string under the name "XmlSchema". If the entry
            ' is absent, GetValue throws SerializationException, so deserialization fails here
            ' before any table exists.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema goes into a scratch DataSet first. Only the five table
            ' names known to this class get typed wrappers. Any other table in the stream is taken
            ' over as a plain DataTable by the Merge below.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' A scratch DataSet receives the schema first, instead of Me. Plain DataTable
                ' objects are then never added under the five typed names, and each known name can
                ' get a typed wrapper before any data arrives.
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' The schema string is wrapped in a StringReader and then an XmlTextReader. A
                ' malformed schema throws here, before a single table has been added to this
                ' instance.
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' The typed wrapper copies only the scratch table's name, case, locale, namespace,
                ' prefix and capacity, not its columns. Columns and constraints arrive through the
                ' Merge, so a column the stream lacks never exists and its column field stays
                ' Nothing.
                If (Not (ds.Tables("ContactPersonCALSAVO")) Is Nothing) Then
                    ' The typed constructor reads CaseSensitive, Locale and Namespace from the
                    ' scratch table's DataSet. Tables taken from ds meet that requirement, because
                    ' ds owns them.
                    MyBase.Tables.Add(New ContactPersonCALSAVODataTable(ds.Tables("ContactPersonCALSAVO")))
                End If
                If (Not (ds.Tables("OMSTokenActivityLog")) Is Nothing) Then
                    ' The wrapper is created only when the stream had this table. Otherwise
                    ' InitVars later finds no OMSTokenActivityLog table and the property returns
                    ' Nothing.
                    MyBase.Tables.Add(New OMSTokenActivityLogDataTable(ds.Tables("OMSTokenActivityLog")))
                End If
                If (Not (ds.Tables("ClientCALSAVO")) Is Nothing) Then
                    ' The ClientCALSAVO wrapper starts with no columns. Its four columns and the
                    ' key on qClientBIC come from the scratch table during the Merge below.
                    MyBase.Tables.Add(New ClientCALSAVODataTable(ds.Tables("ClientCALSAVO")))
                End If
                If (Not (ds.Tables("OMSPositionTrn")) Is Nothing) Then
                    ' The OMSPositionTrn columns arrive through the Merge, shaped by whatever the
                    ' incoming schema declared. The InitClass of this class does not run on this
                    ' path.
                    MyBase.Tables.Add(New OMSPositionTrnDataTable(ds.Tables("OMSPositionTrn")))
                End If
                If (Not (ds.Tables("CTMPositionTrn")) Is Nothing) Then
                    ' This is the last of the five checks. The order of these Add calls fixes the
                    ' order of the tables in Tables for an instance built this way.
                    MyBase.Tables.Add(New CTMPositionTrnDataTable(ds.Tables("CTMPositionTrn")))
                End If
                ' Dataset settings are copied before the Merge so that merged keys are compared
                ' and checked under the incoming CaseSensitive and EnforceConstraints values, not
                ' the base defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                ' Locale is copied as an object. Culture-sensitive string comparisons in this
                ' dataset, such as the checks on text keys, then follow the sender's culture.
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' When the sender had EnforceConstraints False, this instance takes that value
                ' too. The Merge then accepts rows that break a key or a null rule, and no error
                ' is raised at this point.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add creates every column, constraint and extra table the
                ' typed wrappers do not have yet. With preserveChanges False, incoming values
                ' replace existing ones.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Binds the table fields and, through InitVars(True), each table's column fields.
                ' Until this runs the typed properties return Nothing even though the data is
                ' present.
                Me.InitVars
            Else
                ' ExcludeSchema: the stream's schema is applied straight to this instance, without
                ' a scratch DataSet and without typed wrappers being created here.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Row data is read only after the schema exists, because rows are matched to tables
            ' and columns by name.
            Me.GetSerializationData(info, context)
            ' The handler is attached only after the tables are final. Since SchemaChanged reacts
            ' to removals alone, the additions made above never trigger a rebind halfway.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Only the XML path reaches these two lines. The binary path subscribed and returned
            ' earlier.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Me.Relations and MyBase.Relations are the same collection, because the shadowing
            ' property only returns MyBase.Relations.
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field instead of looking the table up by name on each call. A
        ''' same-named table that a caller adds later is not returned until InitVars runs again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ContactPersonCALSAVO() As ContactPersonCALSAVODataTable
            Get
                Return Me.tableContactPersonCALSAVO
            End Get
        End Property
        
        ''' <summary>
        ''' Gives typed access to the activity log table. It is Nothing when the table was removed,
        ''' or was absent from a stream read with its schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property OMSTokenActivityLog() As OMSTokenActivityLogDataTable
            Get
                Return Me.tableOMSTokenActivityLog
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable False keeps the table out of property grids. DesignerSerializationVisibility
        ''' Content marks the table's contents, not the reference, for designer output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ClientCALSAVO() As ClientCALSAVODataTable
            Get
                Return Me.tableClientCALSAVO
            End Get
        End Property
        
        ''' <summary>
        ''' Reads the cached OMSPositionTrn field. It can be Nothing in the same cases as
        ''' ContactPersonCALSAVO.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property OMSPositionTrn() As OMSPositionTrnDataTable
            Get
                Return Me.tableOMSPositionTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Reads the cached CTMPositionTrn field. After a Clone, the copy's property points at the
        ''' copy's own table, because Clone calls InitVars on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CTMPositionTrn() As CTMPositionTrnDataTable
            Get
                Return Me.tableCTMPositionTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property so that the mode lives in this class's own field. Clone
        ''' copies it to the new instance, and InitClass sets it to IncludeSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                ' ExcludeSchema sends rows without a schema. The reading side then depends on the
                ' tables its own InitClass built, as ReadXmlSerializable's Else branch shows.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any enum value is stored without a check. The new mode only affects how the next
                ' serialization writes this instance.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns MyBase.Tables. Code that adds a table through this property bypasses the typed
        ''' fields, and the new table is not reachable through the typed properties until InitVars
        ''' runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                ' Shadows the base property only to set designer serialization to Hidden. It
                ' returns the same collection as the base.
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' SchemaChanged is attached to this same collection, so a relation removed through this
        ''' property still rebinds the five table fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                ' Same as Tables: shadowed only for the designer attribute. No relations are
                ' defined, so this collection is empty unless a read or merge adds some.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' The base DataSet calls this override when it needs the typed schema built in place.
            ' It repeats the public constructor's build steps but attaches no SchemaChanged
            ' handler.
            Me.BeginInit
            ' Runs the same InitClass as the public constructor. A dataset built this way gets all
            ' five tables and the same name, namespace and mode as New CTM.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Returns an empty structural copy typed as CTM. No rows are copied by this call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            ' The base Clone copies structure without rows. InitVars then points the table and
            ' column fields at the copy's own tables instead of this instance's.
            Dim cln As CTM = CType(MyBase.Clone,CTM)
            cln.InitVars
            ' The serialization mode is copied explicitly so that the copy writes its schema the
            ' same way as this instance.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The caller receives a CTM declared as DataSet and needs a cast to reach the typed
            ' table properties.
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' False keeps the designer from writing the table collection into code, because the
            ' constructor already builds the tables.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' False for relations for the same reason as tables.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' Read path used when the dataset is read back through IXmlSerializable, for example
            ' in a WCF message body. Both branches finish with InitVars so the typed properties
            ' point at the tables just read.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset removes all tables and relations. The Remove events reach SchemaChanged,
                ' which sets every table field to Nothing, so between here and InitVars at the end
                ' of this branch the typed properties return Nothing.
                Me.Reset
                ' As in the serialization constructor, a separate DataSet receives the incoming
                ' content. Untyped tables are therefore never added under the typed names.
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' Schema and rows are read together into a scratch DataSet. Only table names known
                ' to this class are swapped for typed tables before the Merge copies the rows in.
                ds.ReadXml(reader)
                ' Each known table is wrapped only if the stream carried it. After Reset, a table
                ' the stream lacks stays absent, and its property returns Nothing.
                If (Not (ds.Tables("ContactPersonCALSAVO")) Is Nothing) Then
                    ' Wrapping comes before the Merge. The Merge then fills these typed tables
                    ' instead of adding plain DataTables with the same names.
                    MyBase.Tables.Add(New ContactPersonCALSAVODataTable(ds.Tables("ContactPersonCALSAVO")))
                End If
                If (Not (ds.Tables("OMSTokenActivityLog")) Is Nothing) Then
                    ' The typed constructor always copies Prefix and MinimumCapacity from the
                    ' scratch table. It copies case, locale and namespace only where they differ
                    ' from the scratch dataset.
                    MyBase.Tables.Add(New OMSTokenActivityLogDataTable(ds.Tables("OMSTokenActivityLog")))
                End If
                If (Not (ds.Tables("ClientCALSAVO")) Is Nothing) Then
                    ' As in the serialization constructor, the wrapper starts with no columns and
                    ' receives the four ClientCALSAVO columns from the Merge.
                    MyBase.Tables.Add(New ClientCALSAVODataTable(ds.Tables("ClientCALSAVO")))
                End If
                If (Not (ds.Tables("OMSPositionTrn")) Is Nothing) Then
                    ' The scratch table brings its qTranID values with its rows, and the Merge
                    ' copies them in as read.
                    MyBase.Tables.Add(New OMSPositionTrnDataTable(ds.Tables("OMSPositionTrn")))
                End If
                If (Not (ds.Tables("CTMPositionTrn")) Is Nothing) Then
                    ' CTMPositionTrn is wrapped last. Any table in the stream beyond these five is
                    ' added by the Merge as a plain DataTable with no typed property.
                    MyBase.Tables.Add(New CTMPositionTrnDataTable(ds.Tables("CTMPositionTrn")))
                End If
                ' These six settings are copied in the same order as in the serialization
                ' constructor, and for the same reason: the Merge below must run under them.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                ' The CaseSensitive value copied here decides whether two BICCode and Email pairs
                ' that differ only in letter case clash during the Merge.
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' When EnforceConstraints was copied as True, a duplicate key or a DBNull in a
                ' required column throws here. The typed fields are then still Nothing, because
                ' InitVars has not run yet.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Rebinding has to follow the Merge. Before it, the typed tables have no columns,
                ' so every column field would resolve to Nothing.
                Me.InitVars
            Else
                ' ExcludeSchema: the reader fills the tables this instance already has from
                ' InitClass. InitVars then rebinds the fields in case reading changed the table
                ' collection.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            ' Turns the dataset schema into an XmlSchema object by writing it to memory and
            ' parsing it back. Each call repeats the full round trip.
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' The rewind is required because writing leaves the position at the end of the stream,
            ' and reading from there would find no schema.
            stream.Position = 0
            ' The second argument passes no validation handler to XmlSchema.Read, so an error in
            ' the schema throws an exception instead of being reported to a callback.
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Full rebind of table fields and column fields. It is used after a clone, a merge or
            ' a read, whenever the table objects may have been replaced.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Tables are looked up by name. An absent table leaves its field Nothing. A table with
            ' that name that is not the typed class makes CType throw InvalidCastException.
            Me.tableContactPersonCALSAVO = CType(MyBase.Tables("ContactPersonCALSAVO"),ContactPersonCALSAVODataTable)
            ' With initTable False the column fields inside each table are left alone. The binary
            ' path uses this because each table's serialization constructor has already bound its
            ' own columns.
            If (initTable = true) Then
                ' The Nothing check covers a read or merge that did not bring this table. Calling
                ' InitVars on Nothing would throw.
                If (Not (Me.tableContactPersonCALSAVO) Is Nothing) Then
                    ' Rebinds the five column fields of ContactPersonCALSAVO to the columns the
                    ' table holds now.
                    Me.tableContactPersonCALSAVO.InitVars
                End If
            End If
            ' The same lookup for OMSTokenActivityLog. Tables returns Nothing when no table has
            ' the name, and CType passes Nothing through without an error.
            Me.tableOMSTokenActivityLog = CType(MyBase.Tables("OMSTokenActivityLog"),OMSTokenActivityLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableOMSTokenActivityLog) Is Nothing) Then
                    ' Rebinds qLogID, Token, LogType, LogDateTime and LogUser on the current
                    ' table.
                    Me.tableOMSTokenActivityLog.InitVars
                End If
            End If
            ' A plain DataTable registered under this name would make this cast throw
            ' InvalidCastException, as described at the top of the method.
            Me.tableClientCALSAVO = CType(MyBase.Tables("ClientCALSAVO"),ClientCALSAVODataTable)
            If (initTable = true) Then
                If (Not (Me.tableClientCALSAVO) Is Nothing) Then
                    ' Rebinds qClientBIC, ClientName, KeyInDate and KeyInBy on the current
                    ' ClientCALSAVO table.
                    Me.tableClientCALSAVO.InitVars
                End If
            End If
            ' The OMSPositionTrn lookup works like the four others. The order of these five blocks
            ' has no effect, because each one touches only its own field.
            Me.tableOMSPositionTrn = CType(MyBase.Tables("OMSPositionTrn"),OMSPositionTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableOMSPositionTrn) Is Nothing) Then
                    ' Rebinds all fourteen column fields of OMSPositionTrn.
                    Me.tableOMSPositionTrn.InitVars
                End If
            End If
            ' The last table field. After this line every field either points at a typed table in
            ' Tables or is Nothing.
            Me.tableCTMPositionTrn = CType(MyBase.Tables("CTMPositionTrn"),CTMPositionTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCTMPositionTrn) Is Nothing) Then
                    ' Rebinds all twenty-five column fields of CTMPositionTrn.
                    Me.tableCTMPositionTrn.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' These settings form the dataset's XML identity. GetTypedDataSetSchema and every
            ' GetTypedTableSchema read the namespace set here, so changing it changes the
            ' published schema.
            Me.DataSetName = "CTM"
            ' An empty prefix writes the dataset's elements without a namespace prefix.
            Me.Prefix = ""
            ' The same namespace string is the fixed namespace attribute in every
            ' GetTypedTableSchema and the wildcard namespace in GetTypedDataSetSchema. Each of
            ' those reads it from a new CTM.
            Me.Namespace = "http://tempuri.org/CTM.xsd"
            ' Constraints are enforced from the start, so a duplicate key or a DBNull in a
            ' required column fails when the row is added, not later.
            Me.EnforceConstraints = true
            ' Repeats the field's initial value, so a CTM built through InitializeDerivedDataSet
            ' also starts with IncludeSchema.
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Tables are added in this order, which is also the order WriteXml writes their rows.
            Me.tableContactPersonCALSAVO = New ContactPersonCALSAVODataTable()
            ' Once added, the table follows the dataset's CaseSensitive, Locale and Namespace,
            ' unless one of those was set on the table itself.
            MyBase.Tables.Add(Me.tableContactPersonCALSAVO)
            Me.tableOMSTokenActivityLog = New OMSTokenActivityLogDataTable()
            ' The activity log table is created and registered in the same two steps as the table
            ' before it.
            MyBase.Tables.Add(Me.tableOMSTokenActivityLog)
            Me.tableClientCALSAVO = New ClientCALSAVODataTable()
            ' The ClientCALSAVO table comes third in Tables.
            MyBase.Tables.Add(Me.tableClientCALSAVO)
            Me.tableOMSPositionTrn = New OMSPositionTrnDataTable()
            ' OMSPositionTrn comes fourth. Its own InitClass has already set up the auto-increment
            ' on qTranID by the time it is added.
            MyBase.Tables.Add(Me.tableOMSPositionTrn)
            Me.tableCTMPositionTrn = New CTMPositionTrnDataTable()
            ' After this line all five fields are set and all five tables are in Tables. InitVars
            ' would produce the same state.
            MyBase.Tables.Add(Me.tableCTMPositionTrn)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeContactPersonCALSAVO() As Boolean
            ' Found by name through reflection by the component model. False keeps this table
            ' property out of designer output; the same applies to the four methods below.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeOMSTokenActivityLog() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeClientCALSAVO() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeOMSPositionTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeCTMPositionTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals cause a rebind, and removing a table sets its field to Nothing. A
            ' table added back later under the same name is not picked up until InitVars runs
            ' again, for example through Clone or a read.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                ' Removing a relation also lands here and rebinds every table field, even though
                ' no table changed.
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider named in the XmlSchemaProvider attribute on this class. The element
            ' type is declared as xs:any in the dataset namespace, and the full dataset schema is
            ' placed in xs so a serializer or WCF can describe the contents. A throwaway CTM is
            ' built on every call to get the namespace and the schema.
            Dim ds As CTM = New CTM()
            ' The returned complex type only describes a wrapper that holds one element from the
            ' dataset namespace. The real table structure lives in the schema added to xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' Each call writes and re-reads the full schema, on top of constructing the throwaway
            ' CTM above.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this namespace, the new schema is skipped only when
            ' one of them serializes to exactly the same bytes. A schema that differs in any byte
            ' is added alongside the existing ones.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the new schema's bytes. s2 holds each existing schema's bytes in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once, outside the loop, because the new schema stays the same across
                    ' all comparisons.
                    dsSchema.Write(s1)
                    ' Schemas(namespace) returns every schema in the set with that target
                    ' namespace, so several candidates may be compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so that bytes from an earlier,
                        ' longer schema cannot stay behind and change its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first so the byte loop can read s2 in step with s1
                        ' without running past its end. For example, 1,200 bytes against 1,201
                        ' bytes skips the byte comparison entirely.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound before comparing, because writing left each
                            ' one at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because ReadByte advances both streams
                            ' itself. The loop stops either at the end of s1 or at the first pair
                            ' of differing bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A position at the end of s1 means every byte matched. The identical
                            ' schema is already in xs, so the type is returned without adding a
                            ' second copy.
                            If (s1.Position = s1.Length) Then
                                ' Leaving through Return still runs the Finally block below.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every exit path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace, or none of those present matched
            ' byte for byte.
            xs.Add(dsSchema)
            ' The same type is returned whether or not the schema was added.
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signature for the four typed row events of ContactPersonCALSAVODataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ContactPersonCALSAVORowChangeEventHandler(ByVal sender As Object, ByVal e As ContactPersonCALSAVORowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the typed row events of OMSTokenActivityLogDataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub OMSTokenActivityLogRowChangeEventHandler(ByVal sender As Object, ByVal e As OMSTokenActivityLogRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the typed row events of ClientCALSAVODataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ClientCALSAVORowChangeEventHandler(ByVal sender As Object, ByVal e As ClientCALSAVORowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the typed row events of OMSPositionTrnDataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub OMSPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As OMSPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the typed row events of CTMPositionTrnDataTable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As CTMPositionTrnRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ContactPersonCALSAVODataTable
            Inherits Global.System.Data.TypedTableBase(Of ContactPersonCALSAVORow)
            
            ''' <summary>
            ''' Contact persons keyed by BICCode and Email together. One BICCode can have several
            ''' emails, but each pair may appear only once.
            ''' </summary>
            Private columnBICCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Email is the second key column. Together with BICCode it forms Constraint1, so
            ''' FindByBICCodeEmail needs both values.
            ''' </summary>
            Private columnEmail As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ContactPerson is a required text column of at most 50 characters.
            ''' </summary>
            Private columnContactPerson As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate is a required Date. A row without it is refused when it is added.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInBy is the one optional column in this table. The KeyInBy row property reads it
            ''' through a StrongTypingException wrapper.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates a standalone table with its five columns and the composite key. The table
            ''' has no DataSet until one adds it, as CTM.InitClass does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name must match the one CTM.InitVars looks up. Under any other name the
                ' dataset's field would stay Nothing.
                Me.TableName = "ContactPersonCALSAVO"
                Me.BeginInit
                ' Creates the five columns, the composite key, and the length and null rules,
                ' between BeginInit and EndInit.
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Wraps a table read from a stream and copies only its settings, never its columns
                ' or rows. The table must belong to a DataSet, because table.DataSet is
                ' dereferenced below.
                MyBase.New
                ' The name is copied so that CTM.InitVars and the Merge find this table under the
                ' same name it had in the stream.
                Me.TableName = table.TableName
                ' Case, locale and namespace are copied only where the table differs from its
                ' dataset, so in the usual case they keep following this dataset's values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, so two separate culture objects for the same
                ' culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix is copied every time, even when it equals the dataset's prefix.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sizes the initial row storage. It places no limit on how
                ' many rows the table holds.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Binary deserialization path: InitVars binds the column fields by name to the
                ' columns the base constructor restored.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field that InitClass or InitVars bound. After a Clone it refers to the
            ''' clone's own column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BICCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBICCode
                End Get
            End Property
            
            ''' <summary>
            ''' The Email column object, useful for expressions and DataView filters that name this
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContactPerson
                End Get
            End Property
            
            ''' <summary>
            ''' The KeyInDate column. Its type is Date, so a sort or filter on it compares dates,
            ''' not text.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' The KeyInBy column, the only one here whose AllowDBNull stays at its default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count, which includes rows marked Deleted until AcceptChanges removes
            ''' them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows directly. A Deleted row is still returned, and reading its current
            ''' values throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ContactPersonCALSAVORow
                Get
                    Return CType(Me.Rows(index),ContactPersonCALSAVORow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow overrides below
            ''' after the base events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ContactPersonCALSAVORowChanging As ContactPersonCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change is committed, following the base RowChanged event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ContactPersonCALSAVORowChanged As ContactPersonCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, from OnRowDeleting. A handler that throws stops
            ''' Delete before the row changes state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ContactPersonCALSAVORowDeleting As ContactPersonCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion, from OnRowDeleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ContactPersonCALSAVORowDeleted As ContactPersonCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table, for example from NewContactPersonCALSAVORow. A
            ''' row from another table, or one already added, throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddContactPersonCALSAVORow(ByVal row As ContactPersonCALSAVORow)
                ' The null rules and the key are checked here. If BICCode, Email, ContactPerson or
                ' KeyInDate is missing, or the pair already exists, this line throws and the row
                ' stays detached.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. A failure here leaves the row out of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddContactPersonCALSAVORow(ByVal BICCode As String, ByVal Email As String, ByVal ContactPerson As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As ContactPersonCALSAVORow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always holds
                ' here.
                Dim rowContactPersonCALSAVORow As ContactPersonCALSAVORow = CType(Me.NewRow,ContactPersonCALSAVORow)
                ' KeyInDate is boxed as a Date. The five values line up one to one with the five
                ' columns.
                Dim columnValuesArray() As Object = New Object() {BICCode, Email, ContactPerson, KeyInDate, KeyInBy}
                ' Values go in by position, so the array must follow the InitClass column order:
                ' BICCode, Email, ContactPerson, KeyInDate, KeyInBy. An over-long string fails on
                ' this assignment. A duplicate BICCode and Email pair fails at Rows.Add with
                ' ConstraintException.
                rowContactPersonCALSAVORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowContactPersonCALSAVORow)
                ' The returned row is already in the table, in Added state until AcceptChanges.
                Return rowContactPersonCALSAVORow
            End Function
            
            ''' <summary>
            ''' Returns Nothing when no row has this pair. Values must come in key order, BICCode
            ''' first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByBICCodeEmail(ByVal BICCode As String, ByVal Email As String) As ContactPersonCALSAVORow
                ' Find uses the primary-key index, so it does not scan all rows. The two values
                ' are matched to BICCode and Email in that order.
                Return CType(Me.Rows.Find(New Object() {BICCode, Email}),ContactPersonCALSAVORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies columns and constraints but not rows. InitVars makes the
                ' column fields refer to the copy's columns, not this table's.
                Dim cln As ContactPersonCALSAVODataTable = CType(MyBase.Clone,ContactPersonCALSAVODataTable)
                cln.InitVars
                ' The clone has the same columns, key and limits but no rows.
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy create this typed table instead of a plain
                ' DataTable; the cast in Clone depends on it.
                Return New ContactPersonCALSAVODataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name. A name that is missing leaves its field Nothing, and
                ' the row property for that column then fails.
                Me.columnBICCode = MyBase.Columns("BICCode")
                ' Email is rebound in the same way. The composite key keeps working even if a
                ' field is Nothing, because the constraint holds the column objects, not the
                ' fields.
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Defines the columns in the order ItemArray and AddContactPersonCALSAVORow use, then
            ''' adds the key and the null and length rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each value as a child element in XML, not as an
                ' attribute.
                Me.columnBICCode = New Global.System.Data.DataColumn("BICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBICCode)
                Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactPerson)
                ' KeyInDate is a Date column, so a value in a stream that does not parse as a date
                ' makes the read fail.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' KeyInBy is the last column, so it is the fifth slot in ItemArray.
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Constraint1 is the primary key (last argument True) over BICCode then Email, the
                ' order FindByBICCodeEmail passes its values. CaseSensitive is never set here, so
                ' by default keys compare without regard to case. For example, "A@X" and "a@x"
                ' under the same BICCode count as a duplicate.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBICCode, Me.columnEmail}, true))
                ' Only KeyInBy may hold DBNull; the other four columns must all be set before the
                ' row is added. MaxLength is checked on assignment, so a 12-character BICCode
                ' fails as soon as it is set.
                Me.columnBICCode.AllowDBNull = false
                Me.columnBICCode.MaxLength = 11
                Me.columnEmail.AllowDBNull = false
                ' Email allows 254 characters, far more than the 11 allowed for BICCode.
                Me.columnEmail.MaxLength = 254
                Me.columnContactPerson.AllowDBNull = false
                Me.columnContactPerson.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 254
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with this table's columns. It stays out of the table
            ''' until AddContactPersonCALSAVORow(row) or Rows.Add is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewContactPersonCALSAVORow() As ContactPersonCALSAVORow
                Return CType(Me.NewRow,ContactPersonCALSAVORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes every row of this table a ContactPersonCALSAVORow. The casts in Item,
                ' NewContactPersonCALSAVORow and the event methods rely on it.
                Return New ContactPersonCALSAVORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Used by the base table when it needs arrays of this row type.
                Return GetType(ContactPersonCALSAVORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event is raised first, so plain RowChanged subscribers see a change
                ' before typed subscribers do. The Nothing check skips building event data when no
                ' one listens.
                MyBase.OnRowChanged(e)
                ' ContactPersonCALSAVORowChangedEvent is the hidden delegate field Visual Basic
                ' creates for the event. It is Nothing when no handler is attached.
                If (Not (Me.ContactPersonCALSAVORowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row. The cast holds because NewRowFromBuilder
                    ' creates every row of this table.
                    RaiseEvent ContactPersonCALSAVORowChanged(Me, New ContactPersonCALSAVORowChangeEvent(CType(e.Row,ContactPersonCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanging runs first. If one of its handlers throws, the typed event
                ' below is never raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.ContactPersonCALSAVORowChangingEvent) Is Nothing) Then
                    ' Typed RowChanging handlers see the row before the change is committed,
                    ' together with the pending action.
                    RaiseEvent ContactPersonCALSAVORowChanging(Me, New ContactPersonCALSAVORowChangeEvent(CType(e.Row,ContactPersonCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in Deleted state. Reading its values needs
                ' DataRowVersion.Original, because the current version throws.
                MyBase.OnRowDeleted(e)
                ' The typed Deleted event is raised only when a handler is attached, as with the
                ' other three events.
                If (Not (Me.ContactPersonCALSAVORowDeletedEvent) Is Nothing) Then
                    RaiseEvent ContactPersonCALSAVORowDeleted(Me, New ContactPersonCALSAVORowChangeEvent(CType(e.Row,ContactPersonCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleting event runs before the typed one.
                MyBase.OnRowDeleting(e)
                If (Not (Me.ContactPersonCALSAVORowDeletingEvent) Is Nothing) Then
                    RaiseEvent ContactPersonCALSAVORowDeleting(Me, New ContactPersonCALSAVORowChangeEvent(CType(e.Row,ContactPersonCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveContactPersonCALSAVORow(ByVal row As ContactPersonCALSAVORow)
                ' Rows.Remove drops the row outright instead of marking it Deleted, so nothing is
                ' left for AcceptChanges or an adapter to see. Call Delete on the row to record a
                ' deletion instead.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Schema provider for this table on its own. It allows any number of schema
                ' elements followed by one required diffgram element. The fixed namespace and
                ' tableTypeName attributes tell the reader which typed table to build. The dataset
                ' schema goes into xs under the same identical-bytes rule as
                ' GetTypedDataSetSchema.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The new CTM is built only to read its Namespace and its full schema. None of its
                ' tables are used here.
                Dim ds As CTM = New CTM()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard lets schema elements come before the data, as they do in a
                ' dataset written together with its schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 lets an instance carry no schema at all.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs means unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes the diffgram element that carries the rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, together with the default MaxOccurs of 1, means exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates the element only when a matching schema is known, and
                ' skips it otherwise.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' As a FixedValue, any namespace attribute other than the dataset namespace makes
                ' an instance invalid against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' tableTypeName names ContactPersonCALSAVODataTable, the class this provider
                ' belongs to.
                attribute2.FixedValue = "ContactPersonCALSAVODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema describes the whole CTM with all five tables, not only this one.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' From here on the steps match GetTypedDataSetSchema: write both schemas to
                ' memory, compare lengths, then compare bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
                                
                                ' For a matching 1,200-byte schema, the loop reads 1,200 byte
                                ' pairs and stops with s1.Position at 1,200, which the next check
                                ' treats as a match.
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
                ' Reached when no schema with identical bytes was found. The dataset schema is
                ' then added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class OMSTokenActivityLogDataTable
            Inherits Global.System.Data.TypedTableBase(Of OMSTokenActivityLogRow)
            
            ''' <summary>
            ''' Activity log keyed by qLogID. Token is capped at 15 characters here and in
            ''' OMSPositionTrn. No relation links the two tables, so matching log entries to
            ''' positions is left to the caller.
            ''' </summary>
            Private columnqLogID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Token is required and limited to 15 characters.
            ''' </summary>
            Private columnToken As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LogType is required, up to 50 characters.
            ''' </summary>
            Private columnLogType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LogDateTime is a required Date.
            ''' </summary>
            Private columnLogDateTime As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LogUser is required, up to 254 characters.
            ''' </summary>
            Private columnLogUser As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds the table with its five columns, the qLogID key and the counter that descends
            ''' from -1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Must match the name CTM.InitVars looks up.
                Me.TableName = "OMSTokenActivityLog"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a table read from a stream. Like the ContactPersonCALSAVO version, it copies
            ''' settings only and requires the table to belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table overrides its dataset's
                ' setting.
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
            ''' Binary form: the base constructor restores the columns and rows, and InitVars binds
            ''' the column fields by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The qLogID column, a Long key. Rows added locally get -1, -2 and so on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLogIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqLogID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TokenColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnToken
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LogTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLogType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LogDateTimeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLogDateTime
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LogUserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLogUser
                End Get
            End Property
            
            ''' <summary>
            ''' Rows in Detached state are not in Rows. A row from NewOMSTokenActivityLogRow is
            ''' therefore not counted until it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based. An index outside 0 to Count - 1 throws IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As OMSTokenActivityLogRow
                Get
                    Return CType(Me.Rows(index),OMSTokenActivityLogRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events follow the base row events, in the same way as in
            ''' ContactPersonCALSAVODataTable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSTokenActivityLogRowChanging As OMSTokenActivityLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSTokenActivityLogRowChanged As OMSTokenActivityLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSTokenActivityLogRowDeleting As OMSTokenActivityLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSTokenActivityLogRowDeleted As OMSTokenActivityLogRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add checks that Token, LogType, LogDateTime and LogUser are set. Any of them
            ''' still DBNull throws NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddOMSTokenActivityLogRow(ByVal row As OMSTokenActivityLogRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddOMSTokenActivityLogRow(ByVal Token As String, ByVal LogType As String, ByVal LogDateTime As Date, ByVal LogUser As String) As OMSTokenActivityLogRow
                ' The cast holds because NewRowFromBuilder returns OMSTokenActivityLogRow.
                Dim rowOMSTokenActivityLogRow As OMSTokenActivityLogRow = CType(Me.NewRow,OMSTokenActivityLogRow)
                ' Nothing in the first slot leaves qLogID at its auto-increment value. The
                ' remaining values follow the column order Token, LogType, LogDateTime, LogUser.
                Dim columnValuesArray() As Object = New Object() {Nothing, Token, LogType, LogDateTime, LogUser}
                rowOMSTokenActivityLogRow.ItemArray = columnValuesArray
                ' A duplicate qLogID cannot arise from the counter alone, so the key check here
                ' matters mainly for rows whose IDs came from a stream.
                Me.Rows.Add(rowOMSTokenActivityLogRow)
                ' The returned row carries its generated negative qLogID, which FindByqLogID
                ' accepts.
                Return rowOMSTokenActivityLogRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqLogID(ByVal qLogID As Long) As OMSTokenActivityLogRow
                ' Rows added locally carry negative IDs (see InitClass), so a row added in this
                ' session is found by its negative value. Returns Nothing when there is no match.
                Return CType(Me.Rows.Find(New Object() {qLogID}),OMSTokenActivityLogRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As OMSTokenActivityLogDataTable = CType(MyBase.Clone,OMSTokenActivityLogDataTable)
                ' Rebinds the column fields to the copy. The copy keeps the auto-increment
                ' settings but has no rows.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy use this to create an OMSTokenActivityLogDataTable instead
            ''' of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New OMSTokenActivityLogDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the five column fields by name. A missing column leaves its field Nothing.
                Me.columnqLogID = MyBase.Columns("qLogID")
                Me.columnToken = MyBase.Columns("Token")
                Me.columnLogType = MyBase.Columns("LogType")
                Me.columnLogDateTime = MyBase.Columns("LogDateTime")
                Me.columnLogUser = MyBase.Columns("LogUser")
            End Sub
            
            ''' <summary>
            ''' Creates qLogID, Token, LogType, LogDateTime and LogUser in that order, then adds the
            ''' key and its auto-increment settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qLogID is a Long, which is why FindByqLogID takes a Long.
                Me.columnqLogID = New Global.System.Data.DataColumn("qLogID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLogID)
                Me.columnToken = New Global.System.Data.DataColumn("Token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnToken)
                Me.columnLogType = New Global.System.Data.DataColumn("LogType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogType)
                Me.columnLogDateTime = New Global.System.Data.DataColumn("LogDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogDateTime)
                Me.columnLogUser = New Global.System.Data.DataColumn("LogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogUser)
                ' Constraint1 makes qLogID the primary key, which lets Rows.Find work on qLogID
                ' alone.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqLogID}, true))
                ' Each row added here gets the next value of -1, -2, -3 and so on. These stay
                ' below zero and apart from any zero or positive IDs loaded into the table.
                Me.columnqLogID.AutoIncrement = true
                Me.columnqLogID.AutoIncrementSeed = -1
                Me.columnqLogID.AutoIncrementStep = -1
                Me.columnqLogID.AllowDBNull = false
                ' ReadOnly: once a row belongs to the table, assigning qLogID throws
                ' ReadOnlyException.
                Me.columnqLogID.ReadOnly = true
                Me.columnqLogID.Unique = true
                ' All four data columns are required. LogUser may be up to 254 characters, LogType
                ' up to 50, Token up to 15.
                Me.columnToken.AllowDBNull = false
                ' For example, a 16-character Token is rejected, here and in OMSPositionTrn alike.
                Me.columnToken.MaxLength = 15
                Me.columnLogType.AllowDBNull = false
                Me.columnLogType.MaxLength = 50
                Me.columnLogDateTime.AllowDBNull = false
                Me.columnLogUser.AllowDBNull = false
                Me.columnLogUser.MaxLength = 254
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose four data columns are still DBNull. All four must be
            ''' set before Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewOMSTokenActivityLogRow() As OMSTokenActivityLogRow
                Return CType(Me.NewRow,OMSTokenActivityLogRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row of this table is an OMSTokenActivityLogRow, so the typed casts in Item
                ' and in the event methods hold.
                Return New OMSTokenActivityLogRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(OMSTokenActivityLogRow)
            End Function
            
            ''' <summary>
            ''' Base RowChanged handlers run before the typed OMSTokenActivityLogRowChanged
            ''' handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.OMSTokenActivityLogRowChangedEvent) Is Nothing) Then
                    RaiseEvent OMSTokenActivityLogRowChanged(Me, New OMSTokenActivityLogRowChangeEvent(CType(e.Row,OMSTokenActivityLogRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanging event runs first. A handler there that throws keeps the
                ' typed event from being raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.OMSTokenActivityLogRowChangingEvent) Is Nothing) Then
                    RaiseEvent OMSTokenActivityLogRowChanging(Me, New OMSTokenActivityLogRowChangeEvent(CType(e.Row,OMSTokenActivityLogRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is Deleted here, so only its Original values can be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.OMSTokenActivityLogRowDeletedEvent) Is Nothing) Then
                    RaiseEvent OMSTokenActivityLogRowDeleted(Me, New OMSTokenActivityLogRowChangeEvent(CType(e.Row,OMSTokenActivityLogRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Deleting event follows the base one. If either handler throws, Delete
                ' fails and the row keeps its state.
                MyBase.OnRowDeleting(e)
                If (Not (Me.OMSTokenActivityLogRowDeletingEvent) Is Nothing) Then
                    RaiseEvent OMSTokenActivityLogRowDeleting(Me, New OMSTokenActivityLogRowChangeEvent(CType(e.Row,OMSTokenActivityLogRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveOMSTokenActivityLogRow(ByVal row As OMSTokenActivityLogRow)
                ' Removes the row outright instead of marking it Deleted; see
                ' RemoveContactPersonCALSAVORow.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The throwaway CTM supplies Namespace and the schema for all five tables.
                Dim ds As CTM = New CTM()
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
                ' Fixes the namespace attribute to the value CTM.InitClass sets.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' tableTypeName must name this class so that the reading side builds an
                ' OMSTokenActivityLogDataTable.
                attribute2.FixedValue = "OMSTokenActivityLogDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema placed in xs covers the whole dataset, as in the other table
                ' providers.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A schema of a different length is skipped without reading a single
                            ' byte.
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
                ' Adds the dataset schema when no byte-identical copy is already present for its
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ClientCALSAVODataTable
            Inherits Global.System.Data.TypedTableBase(Of ClientCALSAVORow)
            
            ''' <summary>
            ''' Clients keyed by qClientBIC alone, at most 11 characters. All four columns are
            ''' required, including KeyInBy, which may be DBNull in ContactPersonCALSAVO.
            ''' </summary>
            Private columnqClientBIC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ClientName is required, up to 100 characters, the same limit as ClientName in
            ''' OMSPositionTrn.
            ''' </summary>
            Private columnClientName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate is a required Date.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInBy is required here and may be up to 254 characters.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Must match the name CTM.InitVars looks up.
                Me.TableName = "ClientCALSAVO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a table read from a stream and copies settings only. The columns arrive later
            ''' through the Merge.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The key column of this table, at most 11 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qClientBICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqClientBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Includes rows marked Deleted until AcceptChanges removes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ClientCALSAVORow
                Get
                    Return CType(Me.Rows(index),ClientCALSAVORow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ClientCALSAVORowChanging As ClientCALSAVORowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ClientCALSAVORowChanged As ClientCALSAVORowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ClientCALSAVORowDeleting As ClientCALSAVORowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ClientCALSAVORowDeleted As ClientCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built. A second row with a qClientBIC already present throws
            ''' ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddClientCALSAVORow(ByVal row As ClientCALSAVORow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddClientCALSAVORow(ByVal qClientBIC As String, ByVal ClientName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As ClientCALSAVORow
                ' The cast holds because NewRowFromBuilder returns ClientCALSAVORow.
                Dim rowClientCALSAVORow As ClientCALSAVORow = CType(Me.NewRow,ClientCALSAVORow)
                ' Order must match InitClass: qClientBIC, ClientName, KeyInDate, KeyInBy. A
                ' duplicate qClientBIC fails at Rows.Add.
                Dim columnValuesArray() As Object = New Object() {qClientBIC, ClientName, KeyInDate, KeyInBy}
                ' All four values are written in one assignment. A 12-character qClientBIC is
                ' rejected before Rows.Add is reached.
                rowClientCALSAVORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowClientCALSAVORow)
                ' The row is returned in Added state.
                Return rowClientCALSAVORow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqClientBIC(ByVal qClientBIC As String) As ClientCALSAVORow
                ' Returns Nothing when the code is absent. With the default case-insensitive
                ' comparison, a code that differs only in letter case still finds the row.
                Return CType(Me.Rows.Find(New Object() {qClientBIC}),ClientCALSAVORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ClientCALSAVODataTable = CType(MyBase.Clone,ClientCALSAVODataTable)
                ' Rebinds the column fields to the copy's columns; the copy has no rows.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy use this to get a ClientCALSAVODataTable.
                Return New ClientCALSAVODataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the four column fields by name. A missing column leaves its field Nothing.
                Me.columnqClientBIC = MyBase.Columns("qClientBIC")
                Me.columnClientName = MyBase.Columns("ClientName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the four columns, then the key on qClientBIC and the length and null rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A text column with no default value, so a new row starts with DBNull here until
                ' a value is assigned.
                Me.columnqClientBIC = New Global.System.Data.DataColumn("qClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqClientBIC)
                Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientName)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Constraint1 makes qClientBIC the primary key. By default codes that differ only
                ' in letter case count as duplicates.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqClientBIC}, true))
                Me.columnqClientBIC.AllowDBNull = false
                ' Unique applies the same single-column rule that Constraint1 holds.
                Me.columnqClientBIC.Unique = true
                ' ClientBIC in OMSPositionTrn and CTMPositionTrn accepts up to 50 characters. A
                ' value longer than 11 can never match a key here, and no relation checks that the
                ' two agree.
                Me.columnqClientBIC.MaxLength = 11
                Me.columnClientName.AllowDBNull = false
                ' ClientName may be up to 100 characters.
                Me.columnClientName.MaxLength = 100
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 254
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. All four columns must be set before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewClientCALSAVORow() As ClientCALSAVORow
                Return CType(Me.NewRow,ClientCALSAVORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row of this table is a ClientCALSAVORow.
                Return New ClientCALSAVORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ClientCALSAVORow)
            End Function
            
            ''' <summary>
            ''' Base RowChanged handlers run first, then the typed ClientCALSAVORowChanged handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ClientCALSAVORowChangedEvent) Is Nothing) Then
                    RaiseEvent ClientCALSAVORowChanged(Me, New ClientCALSAVORowChangeEvent(CType(e.Row,ClientCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ClientCALSAVORowChangingEvent) Is Nothing) Then
                    RaiseEvent ClientCALSAVORowChanging(Me, New ClientCALSAVORowChangeEvent(CType(e.Row,ClientCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is Deleted here, so read Original values only.
                MyBase.OnRowDeleted(e)
                If (Not (Me.ClientCALSAVORowDeletedEvent) Is Nothing) Then
                    RaiseEvent ClientCALSAVORowDeleted(Me, New ClientCALSAVORowChangeEvent(CType(e.Row,ClientCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ClientCALSAVORowDeletingEvent) Is Nothing) Then
                    RaiseEvent ClientCALSAVORowDeleting(Me, New ClientCALSAVORowChangeEvent(CType(e.Row,ClientCALSAVORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveClientCALSAVORow(ByVal row As ClientCALSAVORow)
                ' Removes the row outright instead of marking it Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same shape as the other table providers. Only the tableTypeName value differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' Built only for its Namespace and its full dataset schema.
                Dim ds As CTM = New CTM()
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
                ' tableTypeName names this class so that the reading side builds a
                ' ClientCALSAVODataTable.
                attribute2.FixedValue = "ClientCALSAVODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Written and parsed again on every call, through GetSchemaSerializable.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
                                ' A matching schema is already in xs, so nothing is added.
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
                ' Added when no byte-identical schema exists for the namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class OMSPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of OMSPositionTrnRow)
            
            ''' <summary>
            ''' Order-system positions keyed by qTranID. Every column is required, so the building
            ''' overload needs all thirteen values besides the key.
            ''' </summary>
            Private columnqTranID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BrokerBIC is required, up to 50 characters.
            ''' </summary>
            Private columnBrokerBIC As Global.System.Data.DataColumn
            
            Private columnClientBIC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ClientName is required, up to 100 characters.
            ''' </summary>
            Private columnClientName As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate is a required Date.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qStockCode is required, up to 50 characters.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockName is required, up to 50 characters.
            ''' </summary>
            Private columnStockName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' OrderPrice is a required Double.
            ''' </summary>
            Private columnOrderPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' OrderQty is a required Decimal.
            ''' </summary>
            Private columnOrderQty As Global.System.Data.DataColumn
            
            Private columnToken As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StatusFlag is required, at most 2 characters.
            ''' </summary>
            Private columnStatusFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BCC is required text whose MaxLength is Integer.MaxValue.
            ''' </summary>
            Private columnBCC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds the table with its fourteen columns, the qTranID key and the counter that
            ''' descends from -1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Must match the name CTM.InitVars looks up.
                Me.TableName = "OMSPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a table read from a stream and copies its settings only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Binary form: the base constructor restores the columns and rows, and InitVars binds
            ''' the fourteen column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Long key column. Rows added locally get negative values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerBICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientBICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' The Double column. Pair it with OrderQtyColumn with care, because the two
                    ' types differ.
                    Return Me.columnOrderPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderQtyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOrderQty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TokenColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnToken
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatusFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' Includes rows marked Deleted until AcceptChanges removes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As OMSPositionTrnRow
                Get
                    Return CType(Me.Rows(index),OMSPositionTrnRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSPositionTrnRowChanging As OMSPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSPositionTrnRowChanged As OMSPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSPositionTrnRowDeleting As OMSPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event OMSPositionTrnRowDeleted As OMSPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built. All thirteen data columns must be set first, or
            ''' Rows.Add throws NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddOMSPositionTrnRow(ByVal row As OMSPositionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddOMSPositionTrnRow(ByVal BrokerBIC As String, ByVal ClientBIC As String, ByVal ClientName As String, ByVal qProductType As String, ByVal qTrnCode As String, ByVal TradeDate As Date, ByVal qStockCode As String, ByVal StockName As String, ByVal OrderPrice As Double, ByVal OrderQty As Decimal, ByVal Token As String, ByVal StatusFlag As String, ByVal BCC As String) As OMSPositionTrnRow
                ' The cast holds because NewRowFromBuilder returns OMSPositionTrnRow.
                Dim rowOMSPositionTrnRow As OMSPositionTrnRow = CType(Me.NewRow,OMSPositionTrnRow)
                ' Nothing leaves qTranID at its auto-increment value. The other thirteen values
                ' follow the InitClass column order, from BrokerBIC through BCC.
                Dim columnValuesArray() As Object = New Object() {Nothing, BrokerBIC, ClientBIC, ClientName, qProductType, qTrnCode, TradeDate, qStockCode, StockName, OrderPrice, OrderQty, Token, StatusFlag, BCC}
                ' OrderPrice goes in as a Double and OrderQty as a Decimal, matching the column
                ' types.
                rowOMSPositionTrnRow.ItemArray = columnValuesArray
                ' The null rules and the qTranID key are checked here.
                Me.Rows.Add(rowOMSPositionTrnRow)
                Return rowOMSPositionTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTranID(ByVal qTranID As Long) As OMSPositionTrnRow
                ' Takes a Long to match the column type. Rows added locally have negative IDs, and
                ' a missing ID returns Nothing.
                Return CType(Me.Rows.Find(New Object() {qTranID}),OMSPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As OMSPositionTrnDataTable = CType(MyBase.Clone,OMSPositionTrnDataTable)
                ' Rebinds the column fields to the copy's columns; the copy has no rows.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy use this to get an OMSPositionTrnDataTable.
                Return New OMSPositionTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the fourteen column fields by name. A missing column leaves its field
                ' Nothing.
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnBrokerBIC = MyBase.Columns("BrokerBIC")
                Me.columnClientBIC = MyBase.Columns("ClientBIC")
                Me.columnClientName = MyBase.Columns("ClientName")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnOrderPrice = MyBase.Columns("OrderPrice")
                Me.columnOrderQty = MyBase.Columns("OrderQty")
                Me.columnToken = MyBase.Columns("Token")
                Me.columnStatusFlag = MyBase.Columns("StatusFlag")
                Me.columnBCC = MyBase.Columns("BCC")
            End Sub
            
            ''' <summary>
            ''' Creates the fourteen columns in ItemArray order, then the key, the auto-increment
            ''' counter, and the null and length rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qTranID is a Long, like qLogID.
                Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnBrokerBIC = New Global.System.Data.DataColumn("BrokerBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerBIC)
                Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientBIC)
                Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientName)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' OrderPrice is a Double and OrderQty a Decimal. With Option Strict Off, combining
                ' them converts implicitly, and the Double side keeps binary rounding: 0.1 is not
                ' held exactly.
                Me.columnOrderPrice = New Global.System.Data.DataColumn("OrderPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderPrice)
                Me.columnOrderQty = New Global.System.Data.DataColumn("OrderQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderQty)
                Me.columnToken = New Global.System.Data.DataColumn("Token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnToken)
                Me.columnStatusFlag = New Global.System.Data.DataColumn("StatusFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusFlag)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                ' Constraint1 is the primary key on qTranID, which FindByqTranID depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTranID}, true))
                ' Local rows get -1, -2, -3 and so on, below any zero or positive IDs loaded into
                ' the table.
                Me.columnqTranID.AutoIncrement = true
                Me.columnqTranID.AutoIncrementSeed = -1
                Me.columnqTranID.AutoIncrementStep = -1
                Me.columnqTranID.AllowDBNull = false
                ' ReadOnly: once a row belongs to the table, assigning qTranID throws
                ' ReadOnlyException.
                Me.columnqTranID.ReadOnly = true
                ' Unique applies the same rule Constraint1 already holds on qTranID.
                Me.columnqTranID.Unique = true
                Me.columnBrokerBIC.AllowDBNull = false
                ' BrokerBIC and ClientBIC may each be up to 50 characters.
                Me.columnBrokerBIC.MaxLength = 50
                Me.columnClientBIC.AllowDBNull = false
                Me.columnClientBIC.MaxLength = 50
                Me.columnClientName.AllowDBNull = false
                Me.columnClientName.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType, qTrnCode and StatusFlag are short codes of at most 3, 2 and 2
                ' characters. A longer value fails when it is assigned.
                Me.columnqProductType.MaxLength = 3
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                ' qStockCode and StockName may each be up to 50 characters.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 50
                ' OrderPrice and OrderQty have no length or range rule. Only DBNull is refused.
                Me.columnOrderPrice.AllowDBNull = false
                Me.columnOrderQty.AllowDBNull = false
                Me.columnToken.AllowDBNull = false
                Me.columnToken.MaxLength = 15
                Me.columnStatusFlag.AllowDBNull = false
                Me.columnStatusFlag.MaxLength = 2
                Me.columnBCC.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so BCC has no practical length limit, but it
                ' still may not be DBNull.
                Me.columnBCC.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. All thirteen data columns must be set before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewOMSPositionTrnRow() As OMSPositionTrnRow
                Return CType(Me.NewRow,OMSPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row of this table is an OMSPositionTrnRow.
                Return New OMSPositionTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(OMSPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base RowChanged handlers run first, then the typed handlers.
                MyBase.OnRowChanged(e)
                If (Not (Me.OMSPositionTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent OMSPositionTrnRowChanged(Me, New OMSPositionTrnRowChangeEvent(CType(e.Row,OMSPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.OMSPositionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent OMSPositionTrnRowChanging(Me, New OMSPositionTrnRowChangeEvent(CType(e.Row,OMSPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is Deleted here, so read Original values only.
                MyBase.OnRowDeleted(e)
                If (Not (Me.OMSPositionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent OMSPositionTrnRowDeleted(Me, New OMSPositionTrnRowChangeEvent(CType(e.Row,OMSPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base Deleting handlers run first. If one throws, the typed event is not
                ' raised.
                MyBase.OnRowDeleting(e)
                If (Not (Me.OMSPositionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent OMSPositionTrnRowDeleting(Me, New OMSPositionTrnRowChangeEvent(CType(e.Row,OMSPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveOMSPositionTrnRow(ByVal row As OMSPositionTrnRow)
                ' Removes the row outright instead of marking it Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' Built only for its Namespace and its full dataset schema.
                Dim ds As CTM = New CTM()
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
                ' tableTypeName names this class so that the reading side builds an
                ' OMSPositionTrnDataTable.
                attribute2.FixedValue = "OMSPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema covers all five tables, not only OMSPositionTrn.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
                                ' A byte-identical schema is already in xs, so the type is
                                ' returned without adding anything.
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
                ' Added when no match is found.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class CTMPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of CTMPositionTrnRow)
            
            ''' <summary>
            ''' Confirmations keyed by qCTMID, with block and allocation figures side by side in
            ''' each row. Nothing in this table checks how they relate; for example,
            ''' AllocationQuantity larger than Block_Quantity is accepted.
            ''' </summary>
            Private columnqCTMID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBlockID is required, up to 19 characters.
            ''' </summary>
            Private columnqBlockID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BrokerBIC is required, up to 50 characters.
            ''' </summary>
            Private columnBrokerBIC As Global.System.Data.DataColumn
            
            Private columnClientBIC As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' DealPrice is a required Double.
            ''' </summary>
            Private columnDealPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettleDate is a required Date, and nothing compares it with TradeDate.
            ''' </summary>
            Private columnSettleDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettCurrency is required, at most 3 characters.
            ''' </summary>
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Block_Quantity, Block_GrossProceed and Block_Commission are required Decimals.
            ''' </summary>
            Private columnBlock_Quantity As Global.System.Data.DataColumn
            
            Private columnBlock_GrossProceed As Global.System.Data.DataColumn
            
            Private columnBlock_Commission As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qFundCode is required, up to 15 characters.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The four allocation figures are required Decimals.
            ''' </summary>
            Private columnAllocationQuantity As Global.System.Data.DataColumn
            
            Private columnAllocationGrossProceed As Global.System.Data.DataColumn
            
            Private columnAllocationNetProceed As Global.System.Data.DataColumn
            
            Private columnAllocationCommission As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ClearingFee, StampDuty, GST, OtherFee and AccInt are required Decimals with no range
            ''' check.
            ''' </summary>
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnGST As Global.System.Data.DataColumn
            
            Private columnOtherFee As Global.System.Data.DataColumn
            
            Private columnAccInt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cycle is a required Integer.
            ''' </summary>
            Private columnCycle As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds the table with its twenty-five columns, the qCTMID key and the counter that
            ''' descends from -1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Must match the name CTM.InitVars looks up.
                Me.TableName = "CTMPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a table read from a stream and copies its settings only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Binary form: the base constructor restores the columns and rows, and InitVars binds
            ''' the twenty-five column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Integer key column. Rows added locally get negative values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCTMIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCTMID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBlockIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBlockID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerBICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientBICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' The only Double column in this table. The amounts beside it are Decimals.
                    Return Me.columnDealPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Block_QuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_Quantity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Block_GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_GrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Block_CommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlock_Commission
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationQuantity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationCommission
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Includes rows marked Deleted until AcceptChanges removes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As CTMPositionTrnRow
                Get
                    Return CType(Me.Rows(index),CTMPositionTrnRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMPositionTrnRowChanging As CTMPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMPositionTrnRowChanged As CTMPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMPositionTrnRowDeleting As CTMPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMPositionTrnRowDeleted As CTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built. All twenty-four data columns must be set first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddCTMPositionTrnRow(ByVal row As CTMPositionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddCTMPositionTrnRow(ByVal qBlockID As String, ByVal BrokerBIC As String, ByVal ClientBIC As String, ByVal qProductType As String, ByVal qTrnCode As String, ByVal TradeDate As Date, ByVal qStockCode As String, ByVal DealPrice As Double, ByVal SettleDate As Date, ByVal SettCurrency As String, ByVal Block_Quantity As Decimal, ByVal Block_GrossProceed As Decimal, ByVal Block_Commission As Decimal, ByVal qFundCode As String, ByVal AllocationQuantity As Decimal, ByVal AllocationGrossProceed As Decimal, ByVal AllocationNetProceed As Decimal, ByVal AllocationCommission As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal GST As Decimal, ByVal OtherFee As Decimal, ByVal AccInt As Decimal, ByVal Cycle As Integer) As CTMPositionTrnRow
                ' The cast holds because NewRowFromBuilder returns CTMPositionTrnRow.
                Dim rowCTMPositionTrnRow As CTMPositionTrnRow = CType(Me.NewRow,CTMPositionTrnRow)
                ' Twenty-five slots. Nothing leaves qCTMID at its auto-increment value, and the
                ' rest follow the InitClass order from qBlockID through Cycle.
                Dim columnValuesArray() As Object = New Object() {Nothing, qBlockID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, OtherFee, AccInt, Cycle}
                ' Cycle goes in as an Integer and DealPrice as a Double, matching their columns.
                rowCTMPositionTrnRow.ItemArray = columnValuesArray
                ' The null rules and the qCTMID key are checked here.
                Me.Rows.Add(rowCTMPositionTrnRow)
                Return rowCTMPositionTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCTMID(ByVal qCTMID As Integer) As CTMPositionTrnRow
                ' Takes an Integer because qCTMID is Integer, unlike the Long IDs of the other two
                ' tables. A missing ID returns Nothing.
                Return CType(Me.Rows.Find(New Object() {qCTMID}),CTMPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As CTMPositionTrnDataTable = CType(MyBase.Clone,CTMPositionTrnDataTable)
                ' Rebinds all twenty-five column fields to the copy's columns; the copy has no
                ' rows.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy use this to get a CTMPositionTrnDataTable.
                Return New CTMPositionTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the column fields by name. A missing column leaves its field Nothing.
                Me.columnqCTMID = MyBase.Columns("qCTMID")
                Me.columnqBlockID = MyBase.Columns("qBlockID")
                Me.columnBrokerBIC = MyBase.Columns("BrokerBIC")
                Me.columnClientBIC = MyBase.Columns("ClientBIC")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnDealPrice = MyBase.Columns("DealPrice")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnBlock_Quantity = MyBase.Columns("Block_Quantity")
                Me.columnBlock_GrossProceed = MyBase.Columns("Block_GrossProceed")
                Me.columnBlock_Commission = MyBase.Columns("Block_Commission")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAllocationQuantity = MyBase.Columns("AllocationQuantity")
                Me.columnAllocationGrossProceed = MyBase.Columns("AllocationGrossProceed")
                Me.columnAllocationNetProceed = MyBase.Columns("AllocationNetProceed")
                Me.columnAllocationCommission = MyBase.Columns("AllocationCommission")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnGST = MyBase.Columns("GST")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnAccInt = MyBase.Columns("AccInt")
                Me.columnCycle = MyBase.Columns("Cycle")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qCTMID is Integer, so the local counter of -1, -2, ... stays within Integer
                ' range and FindByqCTMID takes an Integer.
                Me.columnqCTMID = New Global.System.Data.DataColumn("qCTMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' qCTMID is the first column, so it takes the first ItemArray slot, which
                ' AddCTMPositionTrnRow fills with Nothing.
                MyBase.Columns.Add(Me.columnqCTMID)
                Me.columnqBlockID = New Global.System.Data.DataColumn("qBlockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBlockID)
                Me.columnBrokerBIC = New Global.System.Data.DataColumn("BrokerBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerBIC)
                Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientBIC)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' DealPrice is a Double while every amount column below is a Decimal, the same
                ' split as OrderPrice and OrderQty in OMSPositionTrn.
                Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealPrice)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnBlock_Quantity = New Global.System.Data.DataColumn("Block_Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlock_Quantity)
                Me.columnBlock_GrossProceed = New Global.System.Data.DataColumn("Block_GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlock_GrossProceed)
                Me.columnBlock_Commission = New Global.System.Data.DataColumn("Block_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlock_Commission)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationQuantity)
                Me.columnAllocationGrossProceed = New Global.System.Data.DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationGrossProceed)
                Me.columnAllocationNetProceed = New Global.System.Data.DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationNetProceed)
                Me.columnAllocationCommission = New Global.System.Data.DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationCommission)
                Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST)
                Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccInt)
                Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCycle)
                ' Constraint1 makes qCTMID the primary key, which FindByqCTMID relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
                ' The counter starts at -1 and steps by -1, as for the other two ID columns.
                Me.columnqCTMID.AutoIncrement = true
                Me.columnqCTMID.AutoIncrementSeed = -1
                Me.columnqCTMID.AutoIncrementStep = -1
                Me.columnqCTMID.AllowDBNull = false
                ' ReadOnly: once a row belongs to the table, assigning qCTMID throws
                ' ReadOnlyException.
                Me.columnqCTMID.ReadOnly = true
                ' Unique applies the same rule Constraint1 already holds on qCTMID.
                Me.columnqCTMID.Unique = true
                Me.columnqBlockID.AllowDBNull = false
                ' Length limits: qBlockID 19, SettCurrency 3, qFundCode 15. The amount and fee
                ' columns have no range checks, so zero or negative values are accepted as long as
                ' none is DBNull.
                Me.columnqBlockID.MaxLength = 19
                Me.columnBrokerBIC.AllowDBNull = false
                Me.columnBrokerBIC.MaxLength = 50
                Me.columnClientBIC.AllowDBNull = false
                Me.columnClientBIC.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' qProductType and qTrnCode keep the same 3- and 2-character limits as in
                ' OMSPositionTrn.
                Me.columnqProductType.MaxLength = 3
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnDealPrice.AllowDBNull = false
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency is limited to 3 characters.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnBlock_Quantity.AllowDBNull = false
                Me.columnBlock_GrossProceed.AllowDBNull = false
                Me.columnBlock_Commission.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode is limited to 15 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnAllocationQuantity.AllowDBNull = false
                Me.columnAllocationGrossProceed.AllowDBNull = false
                Me.columnAllocationNetProceed.AllowDBNull = false
                Me.columnAllocationCommission.AllowDBNull = false
                Me.columnClearingFee.AllowDBNull = false
                Me.columnStampDuty.AllowDBNull = false
                Me.columnGST.AllowDBNull = false
                Me.columnOtherFee.AllowDBNull = false
                Me.columnAccInt.AllowDBNull = false
                ' Cycle is a required Integer with no range check.
                Me.columnCycle.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. All twenty-four data columns must be set before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewCTMPositionTrnRow() As CTMPositionTrnRow
                Return CType(Me.NewRow,CTMPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row of this table is a CTMPositionTrnRow.
                Return New CTMPositionTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(CTMPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base RowChanged handlers run first, then the typed handlers.
                MyBase.OnRowChanged(e)
                If (Not (Me.CTMPositionTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent CTMPositionTrnRowChanged(Me, New CTMPositionTrnRowChangeEvent(CType(e.Row,CTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.CTMPositionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent CTMPositionTrnRowChanging(Me, New CTMPositionTrnRowChangeEvent(CType(e.Row,CTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is Deleted here, so read Original values only.
                MyBase.OnRowDeleted(e)
                If (Not (Me.CTMPositionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent CTMPositionTrnRowDeleted(Me, New CTMPositionTrnRowChangeEvent(CType(e.Row,CTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.CTMPositionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent CTMPositionTrnRowDeleting(Me, New CTMPositionTrnRowChangeEvent(CType(e.Row,CTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveCTMPositionTrnRow(ByVal row As CTMPositionTrnRow)
                ' Removes the row outright instead of marking it Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' Built only for its Namespace and its full dataset schema.
                Dim ds As CTM = New CTM()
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
                ' tableTypeName names this class so that the reading side builds a
                ' CTMPositionTrnDataTable.
                attribute2.FixedValue = "CTMPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema covers all five tables.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
                ' Added when no byte-identical schema exists for the namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ContactPersonCALSAVORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row over ContactPersonCALSAVO. Getters cast the stored value directly, so reading
            ''' a required column that is still DBNull, as on a fresh row from
            ''' NewContactPersonCALSAVORow, throws InvalidCastException.
            ''' </summary>
            Private tableContactPersonCALSAVO As ContactPersonCALSAVODataTable
            
            ''' <summary>
            ''' Only the table's NewRow reaches this constructor, passing the builder through
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The owning table is cached once here, because every property reaches its column
                ' through it.
                Me.tableContactPersonCALSAVO = CType(Me.Table,ContactPersonCALSAVODataTable)
            End Sub
            
            ''' <summary>
            ''' The getter casts with CType, so DBNull in BICCode throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BICCode() As String
                Get
                    Return CType(Me(Me.tableContactPersonCALSAVO.BICCodeColumn),String)
                End Get
                Set
                    ' On a row already in the table, a new BICCode re-checks the composite key and
                    ' throws if the pair already exists.
                    Me(Me.tableContactPersonCALSAVO.BICCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Email is part of the key together with BICCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    Return CType(Me(Me.tableContactPersonCALSAVO.EmailColumn),String)
                End Get
                Set
                    Me(Me.tableContactPersonCALSAVO.EmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContactPerson is limited to 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContactPerson() As String
                Get
                    Return CType(Me(Me.tableContactPersonCALSAVO.ContactPersonColumn),String)
                End Get
                Set
                    Me(Me.tableContactPersonCALSAVO.ContactPersonColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading KeyInDate before it is set throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableContactPersonCALSAVO.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableContactPersonCALSAVO.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is the only nullable column in this table. A DBNull value surfaces
                    ' as StrongTypingException, so check IsKeyInByNull before reading.
                    Try 
                        Return CType(Me(Me.tableContactPersonCALSAVO.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'ContactPersonCALSAVO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableContactPersonCALSAVO.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads IsNull through the cached column, so it also works on a detached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                Return Me.IsNull(Me.tableContactPersonCALSAVO.KeyInByColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' Only KeyInBy can take DBNull here; doing the same to another column would fail
                ' when the row is added or the edit ends.
                Me(Me.tableContactPersonCALSAVO.KeyInByColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class OMSTokenActivityLogRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row over OMSTokenActivityLog. There are no IsNull helpers because every column
            ''' is required.
            ''' </summary>
            Private tableOMSTokenActivityLog As OMSTokenActivityLogDataTable
            
            ''' <summary>
            ''' Only the table's NewRow reaches this constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Caches the owning table so each property can reach its column.
                Me.tableOMSTokenActivityLog = CType(Me.Table,OMSTokenActivityLogDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qLogID() As Long
                Get
                    ' CType turns the stored Long into the return type.
                    Return CType(Me(Me.tableOMSTokenActivityLog.qLogIDColumn),Long)
                End Get
                Set
                    ' Fails once the row is in the table, because qLogID is ReadOnly.
                    Me(Me.tableOMSTokenActivityLog.qLogIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Token() As String
                Get
                    ' Token is limited to 15 characters.
                    Return CType(Me(Me.tableOMSTokenActivityLog.TokenColumn),String)
                End Get
                Set
                    Me(Me.tableOMSTokenActivityLog.TokenColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LogType() As String
                Get
                    ' LogType is limited to 50 characters.
                    Return CType(Me(Me.tableOMSTokenActivityLog.LogTypeColumn),String)
                End Get
                Set
                    Me(Me.tableOMSTokenActivityLog.LogTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LogDateTime() As Date
                Get
                    ' Reading LogDateTime while it is DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableOMSTokenActivityLog.LogDateTimeColumn),Date)
                End Get
                Set
                    Me(Me.tableOMSTokenActivityLog.LogDateTimeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LogUser() As String
                Get
                    ' LogUser is limited to 254 characters.
                    Return CType(Me(Me.tableOMSTokenActivityLog.LogUserColumn),String)
                End Get
                Set
                    Me(Me.tableOMSTokenActivityLog.LogUserColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ClientCALSAVORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row over ClientCALSAVO. KeyInBy is required here, so unlike in ContactPersonCALSAVORow
            ''' its getter has no DBNull handling.
            ''' </summary>
            Private tableClientCALSAVO As ClientCALSAVODataTable
            
            ''' <summary>
            ''' Only the table's NewRow reaches this constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableClientCALSAVO = CType(Me.Table,ClientCALSAVODataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qClientBIC() As String
                Get
                    ' The key value. On a row in the table, a change re-checks uniqueness.
                    Return CType(Me(Me.tableClientCALSAVO.qClientBICColumn),String)
                End Get
                Set
                    Me(Me.tableClientCALSAVO.qClientBICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClientName() As String
                Get
                    ' ClientName is limited to 100 characters.
                    Return CType(Me(Me.tableClientCALSAVO.ClientNameColumn),String)
                End Get
                Set
                    Me(Me.tableClientCALSAVO.ClientNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Reading KeyInDate while it is DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableClientCALSAVO.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableClientCALSAVO.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' The cast is direct, so DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableClientCALSAVO.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableClientCALSAVO.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class OMSPositionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row over OMSPositionTrn. Every column is required, so no IsNull helpers exist.
            ''' </summary>
            Private tableOMSPositionTrn As OMSPositionTrnDataTable
            
            ''' <summary>
            ''' Only the table's NewRow reaches this constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableOMSPositionTrn = CType(Me.Table,OMSPositionTrnDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranID() As Long
                Get
                    ' Returns the Long ID. On a row added locally it is negative.
                    Return CType(Me(Me.tableOMSPositionTrn.qTranIDColumn),Long)
                End Get
                Set
                    ' Fails once the row is in the table, because qTranID is ReadOnly.
                    Me(Me.tableOMSPositionTrn.qTranIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerBIC() As String
                Get
                    ' BrokerBIC is limited to 50 characters.
                    Return CType(Me(Me.tableOMSPositionTrn.BrokerBICColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.BrokerBICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClientBIC() As String
                Get
                    ' ClientBIC is limited to 50 characters.
                    Return CType(Me(Me.tableOMSPositionTrn.ClientBICColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.ClientBICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClientName() As String
                Get
                    Return CType(Me(Me.tableOMSPositionTrn.ClientNameColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.ClientNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' qProductType is limited to 3 characters.
                    Return CType(Me(Me.tableOMSPositionTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' qTrnCode is limited to 2 characters.
                    Return CType(Me(Me.tableOMSPositionTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' Reading TradeDate while it is DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableOMSPositionTrn.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableOMSPositionTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Return CType(Me(Me.tableOMSPositionTrn.StockNameColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.StockNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OrderPrice() As Double
                Get
                    ' Returns a Double; see OrderPriceColumn in InitClass for the type split with
                    ' OrderQty.
                    Return CType(Me(Me.tableOMSPositionTrn.OrderPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.OrderPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OrderQty() As Decimal
                Get
                    ' Returns a Decimal. DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableOMSPositionTrn.OrderQtyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.OrderQtyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Token() As String
                Get
                    ' Token is limited to 15 characters.
                    Return CType(Me(Me.tableOMSPositionTrn.TokenColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.TokenColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StatusFlag() As String
                Get
                    ' StatusFlag is limited to 2 characters.
                    Return CType(Me(Me.tableOMSPositionTrn.StatusFlagColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.StatusFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    ' BCC has no practical length limit.
                    Return CType(Me(Me.tableOMSPositionTrn.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableOMSPositionTrn.BCCColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class CTMPositionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row over CTMPositionTrn. Every column is required, so no IsNull helpers exist.
            ''' </summary>
            Private tableCTMPositionTrn As CTMPositionTrnDataTable
            
            ''' <summary>
            ''' Only the table's NewRow reaches this constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableCTMPositionTrn = CType(Me.Table,CTMPositionTrnDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCTMID() As Integer
                Get
                    ' Returns the Integer ID. On a row added locally it is negative.
                    Return CType(Me(Me.tableCTMPositionTrn.qCTMIDColumn),Integer)
                End Get
                Set
                    ' Fails once the row is in the table, because qCTMID is ReadOnly.
                    Me(Me.tableCTMPositionTrn.qCTMIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBlockID() As String
                Get
                    ' qBlockID is limited to 19 characters.
                    Return CType(Me(Me.tableCTMPositionTrn.qBlockIDColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.qBlockIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerBIC() As String
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.BrokerBICColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.BrokerBICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClientBIC() As String
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.ClientBICColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.ClientBICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealPrice() As Double
                Get
                    ' Returns a Double, while the quantity and amount properties return Decimal.
                    Return CType(Me(Me.tableCTMPositionTrn.DealPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.DealPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    ' Reading SettleDate while it is DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableCTMPositionTrn.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.SettleDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    ' SettCurrency is limited to 3 characters.
                    Return CType(Me(Me.tableCTMPositionTrn.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.SettCurrencyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Block_Quantity() As Decimal
                Get
                    ' Returns a Decimal. DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableCTMPositionTrn.Block_QuantityColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.Block_QuantityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Block_GrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.Block_GrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.Block_GrossProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Block_Commission() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.Block_CommissionColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.Block_CommissionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode is limited to 15 characters.
                    Return CType(Me(Me.tableCTMPositionTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AllocationQuantity() As Decimal
                Get
                    ' AllocationQuantity may exceed Block_Quantity, because no rule compares them.
                    Return CType(Me(Me.tableCTMPositionTrn.AllocationQuantityColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.AllocationQuantityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AllocationGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.AllocationGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.AllocationGrossProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AllocationNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.AllocationNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.AllocationNetProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AllocationCommission() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.AllocationCommissionColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.AllocationCommissionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.ClearingFeeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.StampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.StampDutyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GST() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.GSTColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.GSTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.OtherFeeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccInt() As Decimal
                Get
                    Return CType(Me(Me.tableCTMPositionTrn.AccIntColumn),Decimal)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.AccIntColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cycle() As Integer
                Get
                    ' Returns the Integer Cycle value with no range check.
                    Return CType(Me(Me.tableCTMPositionTrn.CycleColumn),Integer)
                End Get
                Set
                    Me(Me.tableCTMPositionTrn.CycleColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class ContactPersonCALSAVORowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Event data for the typed ContactPersonCALSAVO events: the affected row and the
            ''' DataRowAction, such as Add, Change or Delete.
            ''' </summary>
            Private eventRow As ContactPersonCALSAVORow
            
            ''' <summary>
            ''' The DataRowAction passed from the base event.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and the action that the OnRow methods pass in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As ContactPersonCALSAVORow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As ContactPersonCALSAVORow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class OMSTokenActivityLogRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Event data for the OMSTokenActivityLog events. For the Deleted event the row can
            ''' only be read through its Original values.
            ''' </summary>
            Private eventRow As OMSTokenActivityLogRow
            
            ''' <summary>
            ''' The DataRowAction passed from the base event.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As OMSTokenActivityLogRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As OMSTokenActivityLogRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class ClientCALSAVORowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Event data for the ClientCALSAVO events.
            ''' </summary>
            Private eventRow As ClientCALSAVORow
            
            ''' <summary>
            ''' The DataRowAction passed from the base event.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As ClientCALSAVORow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As ClientCALSAVORow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class OMSPositionTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Event data for the OMSPositionTrn events.
            ''' </summary>
            Private eventRow As OMSPositionTrnRow
            
            ''' <summary>
            ''' The DataRowAction passed from the base event.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As OMSPositionTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As OMSPositionTrnRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class CTMPositionTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Event data for the CTMPositionTrn events.
            ''' </summary>
            Private eventRow As CTMPositionTrnRow
            
            ''' <summary>
            ''' The DataRowAction passed from the base event.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As CTMPositionTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As CTMPositionTrnRow
                Get
                    ' The row that the typed CTMPositionTrn event was raised for.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
