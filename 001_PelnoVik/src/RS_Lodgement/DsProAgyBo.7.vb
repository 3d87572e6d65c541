' Defines two strongly typed tables nested in the DsProAgyBo dataset: one holds a pair of decimal
' sales-charge amounts, and the other holds campaign rows with codes, dates, rates and audit
' fields. Rows are created through NewRow, which calls the NewRowFromBuilder override, so casts to
' the typed row class succeed. The Add helpers fill a fresh row by position and then attach it.
' Cached column fields are bound by InitClass or InitVars, and Clone and deserialization must
' rebind them through InitVars before any typed accessor is used. Base row notifications are
' re-raised as typed events, and GetTypedTableSchema supplies the table's XML schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCalcCapitalInjSalesChargeDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCalcCapitalInjSalesChargeRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the base table has finished deleting a row; handlers
            ''' receive the typed row and the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCalcCapitalInjSalesChargeRowDeleted As spCalcCapitalInjSalesChargeRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row already built by NewspCalcCapitalInjSalesChargeRow; Rows.Add throws
            ''' if the row already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCalcCapitalInjSalesChargeRow(ByVal row As spCalcCapitalInjSalesChargeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call; for example, (100D, 6D) yields
            ''' SalesCharge 100 and SalesChargeTax 6.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCalcCapitalInjSalesChargeRow(ByVal SalesCharge As Decimal, ByVal SalesChargeTax As Decimal) As spCalcCapitalInjSalesChargeRow
                Dim rowspCalcCapitalInjSalesChargeRow As spCalcCapitalInjSalesChargeRow = CType(Me.NewRow,spCalcCapitalInjSalesChargeRow)
                ' Values are matched to columns by position, so this order must stay the same as
                ' the column order created in InitClass.
                Dim columnValuesArray() As Object = New Object() {SalesCharge, SalesChargeTax}
                ' This is assigned before Rows.Add, while the row is still detached, so the
                ' read-only SalesCharge column still accepts its value; once the row joins the
                ' table, that column can no longer be changed.
                rowspCalcCapitalInjSalesChargeRow.ItemArray = columnValuesArray
                ' Adding the row raises the RowChanging and RowChanged notifications, which reach
                ' the typed events through the overrides below.
                Me.Rows.Add(rowspCalcCapitalInjSalesChargeRow)
                Return rowspCalcCapitalInjSalesChargeRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the table's structure but not its rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spCalcCapitalInjSalesChargeDataTable = CType(MyBase.Clone,spCalcCapitalInjSalesChargeDataTable)
                ' InitVars re-reads the cached column fields by name from the copy's own Columns,
                ' so typed accessors on the clone use the clone's columns and not the source
                ' table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a blank instance, for example inside
            ''' Clone, so copies keep this typed class and the cast in Clone succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spCalcCapitalInjSalesChargeDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the cached fields to columns that already exist, looking them up by name; a
            ''' missing name leaves its field Nothing instead of throwing. Clone uses this instead
            ''' of InitClass, which would try to add columns whose names already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnSalesCharge = MyBase.Columns("SalesCharge")
                Me.columnSalesChargeTax = MyBase.Columns("SalesChargeTax")
            End Sub
            
            ''' <summary>
            ''' Creates the columns from scratch, so it suits a table that has no columns yet;
            ''' Columns.Add would reject a second column with the same name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column is Decimal with no expression, and MappingType.Element makes its
                ' value serialize as a child XML element rather than as an attribute.
                Me.columnSalesCharge = New Global.System.Data.DataColumn("SalesCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesCharge)
                Me.columnSalesChargeTax = New Global.System.Data.DataColumn("SalesChargeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesChargeTax)
                ' SalesCharge can be set only before its row joins the table.
                Me.columnSalesCharge.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' NewRow routes through NewRowFromBuilder, so the returned row is typed but stays
            ''' detached until it is passed to AddspCalcCapitalInjSalesChargeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCalcCapitalInjSalesChargeRow() As spCalcCapitalInjSalesChargeRow
                Return CType(Me.NewRow,spCalcCapitalInjSalesChargeRow)
            End Function
            
            ''' <summary>
            ''' Rows the table creates pass through here, which makes the typed casts in the Add
            ''' helpers and the event overrides valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spCalcCapitalInjSalesChargeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCalcCapitalInjSalesChargeRow)
            End Function
            
            ''' <summary>
            ''' Lets the base table raise its untyped RowChanged first, then forwards the same
            ''' change to typed subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event's hidden backing field is Nothing while no handler is attached, so the
                ' event-args object is allocated only when someone listens.
                If (Not (Me.spCalcCapitalInjSalesChargeRowChangedEvent) Is Nothing) Then
                    ' e.Action, such as Add or Change, is passed into the typed event unchanged.
                    RaiseEvent spCalcCapitalInjSalesChargeRowChanged(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same pattern as OnRowChanged, but runs before the change is applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCalcCapitalInjSalesChargeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowChanging(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' At this point the row is marked deleted, so handlers that read its current values
            ''' get DeletedRowInaccessibleException; the original version is still readable for rows
            ''' that existed before the delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCalcCapitalInjSalesChargeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowDeleted(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row can still be read, so a handler can inspect the values about to
            ''' be removed here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCalcCapitalInjSalesChargeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCalcCapitalInjSalesChargeRowDeleting(Me, New spCalcCapitalInjSalesChargeRowChangeEvent(CType(e.Row,spCalcCapitalInjSalesChargeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and detaches it at once, unlike Delete, so no pending
            ''' deletion is kept for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCalcCapitalInjSalesChargeRow(ByVal row As spCalcCapitalInjSalesChargeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table and registers the enclosing
            ''' dataset's schema in xs, unless a matching copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first particle allows any number of elements, including none, from the XML
                ' Schema namespace, validated laxly; this is where an inline schema goes.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires at least one element from the diffgram namespace,
                ' the format a DataTable uses to write rows together with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes tell a reader which dataset namespace and which typed
                ' table class the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCalcCapitalInjSalesChargeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is compared with the schemas xs already holds for the same
                ' target namespace, so repeated calls do not keep adding copies.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory so they can be compared as raw bytes; s2
                    ' is reused for every candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from an earlier, longer
                            ' candidate from lingering.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length rules a candidate out without reading any
                            ' bytes; for example, 4,210 bytes against 4,198 is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step and stops at the first unequal
                                ' pair of bytes or at the end of s1; reaching the end of s1 is
                                ' treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A matching schema is already registered, so the type is
                                    ' returned without touching xs; the Finally block still closes
                                    ' both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or when none of its schemas
                ' compared equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentCampaignCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentCampaignCalsavoRow)
            
            ''' <summary>
            ''' Cached column fields, assigned by InitClass for a new table or by InitVars after
            ''' Clone or deserialization, and returned by the column properties.
            ''' </summary>
            Private columnqCampaignCode As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnStartDate As Global.System.Data.DataColumn
            
            Private columnEndDate As Global.System.Data.DataColumn
            
            Private columnqAgentComCategory As Global.System.Data.DataColumn
            
            Private columnUpfrontAdjRate As Global.System.Data.DataColumn
            
            Private columnCommAdjRate As Global.System.Data.DataColumn
            
            Private columnCommCalcBasis As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the fixed table name, then builds the columns inside BeginInit and EndInit, so
            ''' initialization completes only after InitClass has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentCampaignCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and sizing settings from an existing table; columns and rows are not
            ''' copied here. The source table must belong to a DataSet, because table.DataSet is
            ''' read without a Nothing check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when the source differs from its dataset, so a value
                ' that merely follows the dataset's default stays inherited rather than being
                ' pinned.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their text names; for example, en-US against en-US
                ' counts as equal even for distinct CultureInfo objects.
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
            ''' Deserialization constructor: the base restores the schema and rows from info, after
            ''' which InitVars binds the cached fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the cached column object, for example for building expressions or reading
            ''' metadata; it is Nothing until InitClass or InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEndDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontAdjRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontAdjRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdjRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommCalcBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommCalcBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' The count includes rows marked deleted but not yet accepted, because Rows still
            ''' holds them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Positional access into Rows; an index outside 0 to Count-1 throws. In a table of 3
            ''' rows, Item(2) is the last row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentCampaignCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentCampaignCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted notifications and carry the typed row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowChanging As _AgentCampaignCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowChanged As _AgentCampaignCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowDeleting As _AgentCampaignCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCampaignCalsavoRowDeleted As _AgentCampaignCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row obtained from NewRow; Rows.Add rejects a row that already belongs to
            ''' a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentCampaignCalsavoRow(ByVal row As _AgentCampaignCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills all ten columns by position in one call; for example, qCampaignCode goes to
            ''' the first column and KeyInDate to the tenth.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentCampaignCalsavoRow(ByVal qCampaignCode As String, ByVal Description As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal qAgentComCategory As String, ByVal UpfrontAdjRate As Double, ByVal CommAdjRate As Double, ByVal CommCalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentCampaignCalsavoRow
                Dim rowspAgentCampaignCalsavoRow As _AgentCampaignCalsavoRow = CType(Me.NewRow,_AgentCampaignCalsavoRow)
                ' The order must match the column order; UpfrontAdjRate and CommAdjRate are Double
                ' here, unlike the Decimal amounts in the sales-charge table.
                Dim columnValuesArray() As Object = New Object() {qCampaignCode, Description, StartDate, EndDate, qAgentComCategory, UpfrontAdjRate, CommAdjRate, CommCalcBasis, KeyInBy, KeyInDate}
                rowspAgentCampaignCalsavoRow.ItemArray = columnValuesArray
                ' If a constraint rejects the values, Rows.Add throws and the row is not added.
                Me.Rows.Add(rowspAgentCampaignCalsavoRow)
                Return rowspAgentCampaignCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the table's primary key, which must have exactly one column
            ''' for this one-value key array to fit; returns Nothing when no row has that code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCampaignCode(ByVal qCampaignCode As String) As _AgentCampaignCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qCampaignCode}),_AgentCampaignCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Follows the same pattern as the sales-charge table: the base copies the structure,
            ''' without rows, into an instance from CreateInstance, then InitVars rebinds the ten
            ''' column fields to the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _AgentCampaignCalsavoDataTable = CType(MyBase.Clone,_AgentCampaignCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _AgentCampaignCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads all ten column fields by name; a name missing from Columns leaves that
            ''' field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnEndDate = MyBase.Columns("EndDate")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnUpfrontAdjRate = MyBase.Columns("UpfrontAdjRate")
                Me.columnCommAdjRate = MyBase.Columns("CommAdjRate")
                Me.columnCommCalcBasis = MyBase.Columns("CommCalcBasis")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
