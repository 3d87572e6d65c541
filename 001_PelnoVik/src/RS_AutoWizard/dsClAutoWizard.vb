' Holds wizard data in a typed DataSet of five tables, keeping a typed field per table so callers
' reach each one without looking it up by name. The constructors and InitializeDerivedDataSet
' build the empty tables through InitClass. The deserialization constructor and
' ReadXmlSerializable instead rebuild typed tables from a scratch DataSet, merge its contents in,
' and then call InitVars to rebind the fields. SchemaChanged calls InitVars again whenever a table
' or relation is removed, so the fields never keep pointing at a table that has left the
' collection. GetTypedDataSetSchema supplies the XML schema for this type, and the nested
' _AutoWizardTreeDataTable exposes its columns, its rows by index, and typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports FendarenCommonLib
 
Namespace RS_AutoWizard
    
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     Global.System.Xml.Serialization.XmlRootAttribute("dsClAutoWizard"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsClAutoWizard
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Typed table fields, filled by InitClass or InitVars. InitVars re-reads each one from
        ''' Tables by name, so a field becomes Nothing when no table of that name is present.
        ''' </summary>
        Private table_AutoWizardTree As _AutoWizardTreeDataTable
        
        Private table_AutoWizard As _AutoWizardDataTable
        
        Private table_AutoWizardGroup As _AutoWizardGroupDataTable
        
        Private table_AutoWizardField As _AutoWizardFieldDataTable
        
        Private table_AutoWizardOption As _AutoWizardOptionDataTable
        
        ''' <summary>
        ''' This field is the only storage for the mode; the overriding property reads and writes
        ''' it, and Clone copies it across explicitly.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit put the dataset in its initializing state while InitClass adds
            ' the five tables.
            Me.BeginInit
            Me.InitClass
            ' The one handler is attached only after InitClass, so the five Adds in InitClass
            ' never reach SchemaChanged. It is shared by the table and relation collections.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Passes constructSchema as false, so the schema is built below rather than by the
            ' base constructor.
            MyBase.New(info, context, false)
            ' On the binary path the base has already restored the tables. Each typed table's own
            ' serialization constructor calls its InitVars, so here only the dataset fields are
            ' rebound (initTable false).
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string under the "XmlSchema" key and is read on both the
            ' IncludeSchema and ExcludeSchema paths.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is loaded into a scratch DataSet, each known table is
            ' wrapped in its typed class, the dataset-level settings are copied, and the scratch
            ' contents are merged in.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' Each table is added only if the incoming schema contains it; a missing one is
                ' skipped, and InitVars later leaves its field as Nothing.
                If (Not (ds.Tables("_AutoWizardTree")) Is Nothing) Then
                    ' The typed wrapper copies only table-level settings and has no columns yet;
                    ' the columns arrive with the Merge below.
                    MyBase.Tables.Add(New _AutoWizardTreeDataTable(ds.Tables("_AutoWizardTree")))
                End If
                If (Not (ds.Tables("_AutoWizard")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardDataTable(ds.Tables("_AutoWizard")))
                End If
                If (Not (ds.Tables("_AutoWizardGroup")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardGroupDataTable(ds.Tables("_AutoWizardGroup")))
                End If
                If (Not (ds.Tables("_AutoWizardField")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardFieldDataTable(ds.Tables("_AutoWizardField")))
                End If
                If (Not (ds.Tables("_AutoWizardOption")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardOptionDataTable(ds.Tables("_AutoWizardOption")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge runs with preserveChanges false and MissingSchemaAction.Add, so columns,
                ' and any tables not already present here, are added from ds; any table not among
                ' the five stays a plain DataTable.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' Rebinds the five fields to the tables now in Tables and lets each typed table
                ' cache its columns.
                Me.InitVars
            Else
                ' Without IncludeSchema, the schema string is read straight into this instance
                ' instead of being rebuilt through typed wrappers.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded from info only after the schema is in place, because they need the
            ' columns to land in.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last, so the table Adds made during reconstruction do not
            ' trigger SchemaChanged.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AutoWizardTree() As _AutoWizardTreeDataTable
            Get
                ' Returns the cached field, which is Nothing if the table was absent from
                ' deserialized input or has been removed.
                Return Me.table_AutoWizardTree
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AutoWizard() As _AutoWizardDataTable
            Get
                Return Me.table_AutoWizard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AutoWizardGroup() As _AutoWizardGroupDataTable
            Get
                Return Me.table_AutoWizardGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AutoWizardField() As _AutoWizardFieldDataTable
            Get
                Return Me.table_AutoWizardField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AutoWizardOption() As _AutoWizardOptionDataTable
            Get
                Return Me.table_AutoWizardOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                ' Shadows the base property only to hide it from designer serialization; it
                ' returns the same collection.
                Return MyBase.Tables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Builds the same five empty tables as the public constructor but attaches no
            ' SchemaChanged handler.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            ' The copy's fields must be rebound to its own Tables, and the mode must be set by
            ' hand because it lives in a private field.
            Dim cln As dsClAutoWizard = CType(MyBase.Clone,dsClAutoWizard)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returns false so the designer never persists Tables or Relations; InitClass
            ' recreates the structure instead.
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' With IncludeSchema, Reset empties the dataset first. The incoming XML, schema and
            ' data both, is then rebuilt through typed wrappers and merged, as in the
            ' deserialization constructor.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' ReadXml on the scratch DataSet reads any inline schema together with the rows,
                ' so ds has both tables and data before the wrapping below.
                ds.ReadXml(reader)
                If (Not (ds.Tables("_AutoWizardTree")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardTreeDataTable(ds.Tables("_AutoWizardTree")))
                End If
                If (Not (ds.Tables("_AutoWizard")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardDataTable(ds.Tables("_AutoWizard")))
                End If
                If (Not (ds.Tables("_AutoWizardGroup")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardGroupDataTable(ds.Tables("_AutoWizardGroup")))
                End If
                If (Not (ds.Tables("_AutoWizardField")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardFieldDataTable(ds.Tables("_AutoWizardField")))
                End If
                If (Not (ds.Tables("_AutoWizardOption")) Is Nothing) Then
                    MyBase.Tables.Add(New _AutoWizardOptionDataTable(ds.Tables("_AutoWizardOption")))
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
                ' Otherwise the XML is read into the existing tables, and InitVars refreshes the
                ' fields and cached columns afterwards.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            ' The schema is written to memory and read back as an XmlSchema object.
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds to 0 so XmlSchema.Read starts at the first byte; left at the end of the
            ' written data it would find nothing to read.
            stream.Position = 0
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The parameterless form always asks each typed table to re-cache its columns.
            Me.InitVars(true)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' A table named "_AutoWizardTree" must be of the typed class, or the CType fails; if
            ' the name is absent the field becomes Nothing.
            Me.table_AutoWizardTree = CType(MyBase.Tables("_AutoWizardTree"),_AutoWizardTreeDataTable)
            ' initTable is false only from the binary deserialization path, where the tables have
            ' already run their own InitVars.
            If (initTable = true) Then
                If (Not (Me.table_AutoWizardTree) Is Nothing) Then
                    Me.table_AutoWizardTree.InitVars
                End If
            End If
            Me.table_AutoWizard = CType(MyBase.Tables("_AutoWizard"),_AutoWizardDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AutoWizard) Is Nothing) Then
                    Me.table_AutoWizard.InitVars
                End If
            End If
            Me.table_AutoWizardGroup = CType(MyBase.Tables("_AutoWizardGroup"),_AutoWizardGroupDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AutoWizardGroup) Is Nothing) Then
                    Me.table_AutoWizardGroup.InitVars
                End If
            End If
            Me.table_AutoWizardField = CType(MyBase.Tables("_AutoWizardField"),_AutoWizardFieldDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AutoWizardField) Is Nothing) Then
                    Me.table_AutoWizardField.InitVars
                End If
            End If
            Me.table_AutoWizardOption = CType(MyBase.Tables("_AutoWizardOption"),_AutoWizardOptionDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AutoWizardOption) Is Nothing) Then
                    Me.table_AutoWizardOption.InitVars
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' These dataset-level values name and namespace the XML this dataset reads and writes.
            Me.DataSetName = "dsClAutoWizard"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsClAutoWizard.xsd"
            ' Constraints are enforced from the start, so rows added later must satisfy whatever
            ' constraints the tables carry.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is created, stored in its field, then added. The order of the Adds sets
            ' the order of the tables in Tables.
            Me.table_AutoWizardTree = New _AutoWizardTreeDataTable()
            MyBase.Tables.Add(Me.table_AutoWizardTree)
            Me.table_AutoWizard = New _AutoWizardDataTable()
            MyBase.Tables.Add(Me.table_AutoWizard)
            Me.table_AutoWizardGroup = New _AutoWizardGroupDataTable()
            MyBase.Tables.Add(Me.table_AutoWizardGroup)
            Me.table_AutoWizardField = New _AutoWizardFieldDataTable()
            MyBase.Tables.Add(Me.table_AutoWizardField)
            Me.table_AutoWizardOption = New _AutoWizardOptionDataTable()
            MyBase.Tables.Add(Me.table_AutoWizardOption)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_AutoWizardTree() As Boolean
            ' These private ShouldSerialize functions all return false, so designers never persist
            ' the table properties.
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_AutoWizard() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_AutoWizardGroup() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_AutoWizardField() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_AutoWizardOption() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals trigger a rebind, which turns a removed table's field into Nothing. A
            ' table added afterwards is picked up only when InitVars runs again, for example in
            ' Clone or on the XML read path.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the type as a sequence holding one xs:any in this dataset's namespace, then
            ' adds the dataset's full schema to xs unless an identical one is already there.
            Dim ds As dsClAutoWizard = New dsClAutoWizard()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace are they compared, one
            ' by one, against the dataset's schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset's schema is serialized once into s1; each candidate is
                    ' serialized into s2, which is cleared first with SetLength(0).
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without reading
                        ' bytes; for example, an s1 of 1200 bytes is never compared byte by byte
                        ' with an s2 of 1180 bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes match. The loop
                            ' stops at the end of s1 or at the first difference.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return of a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none matched byte for byte, so
            ' the dataset's schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AutoWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AutoWizardTreeRow)
            
            ''' <summary>
            ''' TableName is set before InitClass, and the setup runs between BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AutoWizardTree"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its dataset's value; otherwise this table takes them from whichever
                ' dataset holds it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so "en-US" against "de-DE" copies
                ' the locale, while two equal names leave it inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' dataset's values.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base restores columns and rows from info; InitVars then caches the column
                ' fields that the accessors below return.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the column field cached by InitVars, which stays Nothing until
                    ' InitVars has run.
                    Return Me.columnAWT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_TitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Title
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IconColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Icon
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_ToolTipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_ToolTip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AWT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AW_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AW_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including those marked deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AutoWizardTreeRow
                Get
                    ' An index outside 0 to Count - 1 fails the same way Rows(index) does, and the
                    ' CType assumes every row is an _AutoWizardTreeRow.
                    Return CType(Me.Rows(index),_AutoWizardTreeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-change events for this table's rows; each one is delivered through
            ''' _AutoWizardTreeRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AutoWizardTreeRowChanging As _AutoWizardTreeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AutoWizardTreeRowChanged As _AutoWizardTreeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AutoWizardTreeRowDeleting As _AutoWizardTreeRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
