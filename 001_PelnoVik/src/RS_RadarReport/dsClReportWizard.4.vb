' Defines two strongly typed DataTables nested in the dsClReportWizard DataSet, each wrapping
' DataTable with typed rows, fixed string or date columns and typed row events. Each table builds
' its columns in InitClass, and NewRowFromBuilder and GetRowType make every row it creates an
' instance of its own row class. The overridden row-event methods call the base handler first and
' then re-raise the event with the row already cast. The first table also supplies an XML schema
' type through GetTypedTableSchema, which registers the DataSet's schema in the caller's schema
' set unless an existing one is taken as identical. The second table keys its rows on four string
' columns, and InitVars rebinds its column fields by name after Clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_RadarReport
    
    Partial Public Class dsClReportWizard
        Inherits System.Data.DataSet
        
        Partial Public Class paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Inherits System.Data.TypedTableBase(Of paaDORDAVIORptWizardTemplateSaveGetListRow)
            
            ''' <summary>
            ''' Creates the four string columns and attaches them to the base Columns collection.
            ''' The order of the Add calls fixes their ordinals at 0 to 3: vaRptName, vaRptTitle,
            ''' qRptType, vaDesc.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnvaRptName = New System.Data.DataColumn("vaRptName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaRptName)
                Me.columnvaRptTitle = New System.Data.DataColumn("vaRptTitle", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaRptTitle)
                Me.columnqRptType = New System.Data.DataColumn("qRptType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnvaDesc = New System.Data.DataColumn("vaDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                ' None of these columns sets AllowDBNull to false, and no unique constraint is
                ' added, so each keeps the DataColumn default of accepting DBNull and duplicate
                ' rows are allowed. MaxLength is enforced on assignment: a 51-character vaRptName
                ' is rejected with an ArgumentException.
                Me.columnvaRptName.MaxLength = 50
                Me.columnvaRptTitle.MaxLength = 200
                Me.columnqRptType.MaxLength = 15
                Me.columnvaDesc.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' NewRow only builds a detached row with this table's columns. The caller must still
            ''' add it through Rows.Add before the table contains it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORptWizardTemplateSaveGetListRow() As paaDORDAVIORptWizardTemplateSaveGetListRow
                Return CType(Me.NewRow,paaDORDAVIORptWizardTemplateSaveGetListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates goes through here. The typed casts in
                ' NewpaaDORDAVIORptWizardTemplateSaveGetListRow and in the row events rely on it.
                Return New paaDORDAVIORptWizardTemplateSaveGetListRow(builder)
            End Function
            
            ''' <summary>
            ''' DataTable uses the returned type when it allocates row arrays, for example for
            ''' Select. Those arrays then hold the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIORptWizardTemplateSaveGetListRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' the typed event. The typed event is raised only when a handler is attached, which VB
            ''' exposes through the hidden backing field named after the event plus "Event".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed on unchanged, so handlers can tell an Add from a Change,
                    ' Commit or Rollback.
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowChanged(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the proposed values are applied. An exception thrown by a
            ''' typed handler propagates out of the operation that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowChanging(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this fires the row is marked deleted. Handlers can read its values only
            ''' by asking for the Original version, and a plain column read throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowDeleted(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowDeleting fires while the row's current values are still readable, so this is the
            ''' point to inspect them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowDeleting(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of only marking it deleted. As a
            ''' result, no pending delete is left for a later update to pick up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORptWizardTemplateSaveGetListRow(ByVal row As paaDORDAVIORptWizardTemplateSaveGetListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that XML serialization uses for this table. The type is a
            ''' sequence of any number of lax elements from the XML Schema namespace, followed by at
            ''' least one lax element from the diffgram namespace, with two fixed attributes
            ''' carrying the DataSet namespace and this table's type name. It also makes sure the
            ''' DataSet's own schema is in xs, adding it only when no schema already registered
            ''' under the same target namespace is taken as a match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This dsClReportWizard instance is used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsClReportWizard = New dsClReportWizard()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema block be absent or
                ' repeated without a practical limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element from
                ' the diffgram namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A FixedValue means any instance carrying this attribute must use exactly this
                ' value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORptWizardTemplateSaveGetListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Contains checks only the target namespace. The byte comparison below decides
                ' whether a registered schema counts as the same one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1, and each candidate is then written
                        ' into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from a longer
                            ' earlier candidate from being compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates with the same serialized length are compared byte by
                            ' byte. If s1 holds 1200 bytes and a candidate 1180, that candidate is
                            ' skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass. It stops when s1's
                                ' position reaches its length or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is taken as the
                                ' same schema, and the type is returned without adding dsSchema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or when no registered schema was
                ' taken as a match. dsSchema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIORptAttributeCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIORptAttributeCalsavoRow)
            
            ''' <summary>
            ''' These column fields are filled by InitClass when the table is built and rebound by
            ''' name in InitVars after Clone or deserialization. The column properties below return
            ''' them.
            ''' </summary>
            Private columnqRptAttGrp As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnAttribute As System.Data.DataColumn
            
            Private columnValue As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then runs InitClass between BeginInit and EndInit, so columns,
            ''' constraint and limits are set up as a single initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptAttributeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns. table must
            ''' belong to a DataSet, since the comparisons below read table.DataSet and would
            ''' otherwise throw a NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps inheriting them
                ' from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which is the culture name.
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
            ''' The base deserialization constructor restores the columns from info without running
            ''' InitClass. InitVars must therefore rebind the typed fields, or the column properties
            ''' would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the same DataColumn object that the table holds, so the
            ''' caller can use it in Select expressions, indexing or binding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptAttGrpColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqRptAttGrp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAttribute
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which still includes rows marked deleted until changes are
            ''' accepted. Browsable(false) hides the property from designer property grids.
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
            ''' Valid indexes run from 0 to Count - 1. An index outside that range makes
            ''' DataRowCollection throw an IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptAttributeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptAttributeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events. Handlers receive the row already
            ''' cast to aaDORDAVIORptAttributeCalsavoRow, together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowChanging As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowChanged As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowDeleting As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowDeleted As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be added, otherwise
            ''' Rows.Add throws an ArgumentException. Nulls in required columns and duplicate keys
            ''' are rejected when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptAttributeCalsavoRow(ByVal row As aaDORDAVIORptAttributeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, taking the seven values in column order.
            ''' Calling it twice with the same qRptAttGrp, qStockCode, qFundCode and Attribute, such
            ''' as "G1", "S1", "F1", "A1", makes the second call throw a ConstraintException, even
            ''' if Value differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptAttributeCalsavoRow(ByVal qRptAttGrp As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Attribute As String, ByVal Value As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORptAttributeCalsavoRow
                ' KeyInDate is a Date value type, so passing Nothing gives Date.MinValue rather
                ' than DBNull, and the non-null check on that column does not catch it.
                Dim rowaaDORDAVIORptAttributeCalsavoRow As aaDORDAVIORptAttributeCalsavoRow = CType(Me.NewRow,aaDORDAVIORptAttributeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRptAttGrp, qStockCode, qFundCode, Attribute, Value, KeyInDate, KeyInBy}
                ' Setting ItemArray checks each value against its column as it is assigned. A
                ' Value longer than 150 characters fails here, before the row is added to the
                ' table.
                rowaaDORDAVIORptAttributeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptAttributeCalsavoRow)
                Return rowaaDORDAVIORptAttributeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptAttGrpqStockCodeqFundCodeAttribute(ByVal qRptAttGrp As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Attribute As String) As aaDORDAVIORptAttributeCalsavoRow
                ' Rows.Find searches the primary key set at table creation. The four values must
                ' be given in key order, and the result is Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qRptAttGrp, qStockCode, qFundCode, Attribute}),aaDORDAVIORptAttributeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' InitVars rebinds the typed fields to the clone's own column objects by name, so
                ' the clone's properties do not point at this table's columns.
                Dim cln As aaDORDAVIORptAttributeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORptAttributeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs an empty instance of the same typed
            ''' class, for example while cloning.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New aaDORDAVIORptAttributeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its exact name. A name missing from Columns leaves the
            ''' matching field Nothing, so these names must stay in step with InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptAttGrp = MyBase.Columns("qRptAttGrp")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ordinals, 0 for qRptAttGrp
                ' through 6 for KeyInBy. The positional ItemArray in AddaaDORDAVIORptAttributeCalsavoRow
                ' relies on that order.
                Me.columnqRptAttGrp = New System.Data.DataColumn("qRptAttGrp", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptAttGrp)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAttribute = New System.Data.DataColumn("Attribute", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnValue = New System.Data.DataColumn("Value", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValue)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this unique constraint the table's primary key as well, so
                ' FindByqRptAttGrpqStockCodeqFundCodeAttribute depends on it. The key order
                ' qRptAttGrp, qStockCode, qFundCode, Attribute is the argument order Find expects.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqRptAttGrp, Me.columnqStockCode, Me.columnqFundCode, Me.columnAttribute}, true))
                ' All seven columns refuse DBNull. A row missing any of them is rejected with a
                ' NoNullAllowedException when it is added.
                Me.columnqRptAttGrp.AllowDBNull = false
                Me.columnqRptAttGrp.MaxLength = 25
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 25
                Me.columnValue.AllowDBNull = false
                Me.columnValue.MaxLength = 150
                ' KeyInDate gets no MaxLength, since the limit applies only to string columns.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose columns start as DBNull. All seven must be set before
            ''' the row is added, or the non-null checks reject it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptAttributeCalsavoRow() As aaDORDAVIORptAttributeCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIORptAttributeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' No comment needed here beyond what already exists on the next lines.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates goes through here. That is what keeps the casts to
                ' aaDORDAVIORptAttributeCalsavoRow in Item and the change events valid.
                Return New aaDORDAVIORptAttributeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' DataTable uses this type when it allocates row arrays, so arrays returned by Select
            ''' are typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIORptAttributeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Same order as in the first table: untyped subscribers run first, and the typed event
            ''' fires only when a handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptAttributeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptAttributeCalsavoRowChanged(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, with the row cast to its typed class. An
            ''' exception from a handler propagates to the code that changed the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptAttributeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptAttributeCalsavoRowChanging(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
End Namespace
