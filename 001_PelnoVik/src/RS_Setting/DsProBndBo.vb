' Holds two strongly typed DataTable classes nested in the DsProBndBo DataSet, each listing rows
' keyed by a qEventTrxID string column. Rows are produced only through NewRow, which calls
' NewRowFromBuilder, so every row in these tables is the matching typed row class. InitClass
' builds the columns and constraints when a table is constructed. InitVars re-binds the column
' fields by name after a clone or deserialization. Base DataTable row events are re-raised as
' typed events, and GetTypedTableSchema gives XML serialization a schema that registers the
' DataSet's own schema in the caller's set without adding it twice.
Option Strict On
Option Explicit On

Imports System

Namespace RS_Setting
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReverseRepoRDListingDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReverseRepoRDListingDataRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row leaves the table, so handlers can still read
        ''' the row's current values through its typed properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoRDListingDataRowDeleting As ReverseRepoRDListingDataRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the deletion has happened; reading current values of a
        ''' row in Deleted state throws in ADO.NET, so handlers should use original versions or only
        ''' the row reference.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoRDListingDataRowDeleted As ReverseRepoRDListingDataRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller already built, typically from NewReverseRepoRDListingDataRow;
        ''' Rows.Add checks constraints, so a null or duplicate qEventTrxID throws here and the row
        ''' is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddReverseRepoRDListingDataRow(ByVal row As ReverseRepoRDListingDataRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it so the caller can keep a
        ''' reference to the row now in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddReverseRepoRDListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date) As ReverseRepoRDListingDataRow
            Dim rowReverseRepoRDListingDataRow As ReverseRepoRDListingDataRow = CType(Me.NewRow,ReverseRepoRDListingDataRow)
            ' Array positions map to column indexes in the order InitClass adds them: qEventTrxID,
            ' qCPCode, SettCurrency, Rate, Amount, MaturityDate; reordering either side puts
            ' values in the wrong columns or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate}
            rowReverseRepoRDListingDataRow.ItemArray = columnValuesArray
            ' Constraint checks run here, e.g. adding a second row whose qEventTrxID equals an
            ' existing one violates Constraint1 and throws a ConstraintException.
            Me.Rows.Add(rowReverseRepoRDListingDataRow)
            Return rowReverseRepoRDListingDataRow
        End Function
        
        ''' <summary>
        ''' Returns the row whose key equals qEventTrxID, or Nothing when none matches; Rows.Find
        ''' needs a primary key, which exists because InitClass creates Constraint1 with
        ''' isPrimaryKey set to true.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoRDListingDataRow
            ' A one-element key array matches the single-column primary key; the result is cast
            ' because only typed rows can exist in this table.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoRDListingDataRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows; InitVars then re-reads the column fields
        ''' from the clone's own Columns so the typed accessors refer to the clone's columns and not
        ''' those of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReverseRepoRDListingDataDataTable = CType(MyBase.Clone,ReverseRepoRDListingDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new instance of the same table, as in
        ''' Clone, so the copy is a ReverseRepoRDListingDataDataTable and not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReverseRepoRDListingDataDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name in an existing Columns collection instead of creating them;
        ''' a name not present leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' These names must match the ones InitClass gives the columns, or the fields lose
            ' their link to the columns after a clone.
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
        End Sub
        
        ''' <summary>
        ''' Creates the schema for a newly constructed table; the order of the Columns.Add calls
        ''' fixes the column indexes that AddReverseRepoRDListingDataRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            ' Constraint1 is a unique constraint over qEventTrxID marked as the primary key, which
            ' is what lets FindByqEventTrxID use Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' Setting a string longer than MaxLength throws, so qEventTrxID takes at most 19
            ' characters, qCPCode 20 and SettCurrency 3; a 4-character currency value is rejected.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            ' Rate and Amount keep the default AllowDBNull of True, so they may be DBNull, while
            ' the four other columns reject DBNull; both are also marked ReadOnly.
            Me.columnRate.ReadOnly = true
            Me.columnAmount.ReadOnly = true
            Me.columnMaturityDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding column defaults; it stays out of the table until passed
        ''' to AddReverseRepoRDListingDataRow, and the four non-null columns must be set before
        ''' then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewReverseRepoRDListingDataRow() As ReverseRepoRDListingDataRow
            Return CType(Me.NewRow,ReverseRepoRDListingDataRow)
        End Function
        
        ''' <summary>
        ''' NewRow passes its builder here, so every row this table creates is a
        ''' ReverseRepoRDListingDataRow; that is why the CType casts on rows in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReverseRepoRDListingDataRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it builds arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReverseRepoRDListingDataRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain DataTable.RowChanged handlers see the change before
        ''' the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The Event-suffixed field is the backing delegate VB creates for the event; checking
            ' it for Nothing skips creating event args when no handler is attached.
            If (Not (Me.ReverseRepoRDListingDataRowChangedEvent) Is Nothing) Then
                RaiseEvent ReverseRepoRDListingDataRowChanged(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the proposed change is committed; the typed event carries the same row and
        ''' DataRowAction as the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReverseRepoRDListingDataRowChangingEvent) Is Nothing) Then
                RaiseEvent ReverseRepoRDListingDataRowChanging(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base RowDeleted notification as the typed
        ''' ReverseRepoRDListingDataRowDeleted event, after the base handlers run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReverseRepoRDListingDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReverseRepoRDListingDataRowDeleted(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base RowDeleting notification as the typed event, while the row's values
        ''' are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReverseRepoRDListingDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReverseRepoRDListingDataRowDeleting(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion is left for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveReverseRepoRDListingDataRow(ByVal row As ReverseRepoRDListingDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by XmlSchemaProviderAttribute so XML serialization can ask for the table's schema
        ''' type; it returns a complex type of any XSD schema elements followed by one diffgram
        ''' element, and registers the DataSet schema in xs unless an identical one is already
        ''' there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProBndBo is made only to read its Namespace and its serializable schema.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XSD namespace, read with
            ' lax validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace; MaxOccurs
            ' keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the DataSet namespace and the table type name in the emitted
            ' schema type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ReverseRepoRDListingDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds a schema with the same target namespace is a byte
            ' comparison needed; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1; each candidate is written to s2,
                    ' which SetLength(0) empties first so bytes from the previous candidate do not
                    ' remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot be identical, so the
                        ' byte-by-byte loop runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until the first differing byte or the
                            ' end of s1; the loop body is empty because the ReadByte calls in the
                            ' condition do the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched; e.g. two identical
                            ' 500-byte schemas end with Position 500 equal to Length 500, so the
                            ' type is returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema has the same target namespace or no candidate matched byte
            ' for byte, so the DataSet schema is added exactly once in those cases.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReverseRepoREListingDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReverseRepoREListingDataRow)
        
        ''' <summary>
        ''' Each column field is assigned when the table's schema is built or re-bound, and the
        ''' matching Column property returns it.
        ''' </summary>
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These five columns are extra to the six both tables share.
        ''' </summary>
        Private columnTotalCollateralValue As Global.System.Data.DataColumn
        
        Private columnTotalNetMarginValue As Global.System.Data.DataColumn
        
        Private columnqFacilityID As Global.System.Data.DataColumn
        
        Private columnNewMarketValue As Global.System.Data.DataColumn
        
        Private columnThreshold As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then BeginInit and EndInit bracket InitClass so the column and
        ''' constraint setup runs as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReverseRepoREListingData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name and settings from an untyped table without copying columns or rows;
        ''' table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet, so a value it merely inherits stays inherited here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, e.g. two
            ' different CultureInfo objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparing them to the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during binary deserialization; the base constructor restores the columns from info,
        ''' and InitVars then points the column fields at them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the field bound by the schema setup, so it reflects the
        ''' current table's column after a clone or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' TotalCollateralValueColumn, TotalNetMarginValueColumn, qFacilityIDColumn,
        ''' NewMarketValueColumn and ThresholdColumn return the columns this table has beyond the
        ''' shared six.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCollateralValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCollateralValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalNetMarginValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalNetMarginValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFacilityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFacilityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewMarketValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewMarketValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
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
        ''' Casts the row at index to the typed row; an index outside the range 0 to Count - 1
        ''' throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReverseRepoREListingDataRow
            Get
                Return CType(Me.Rows(index),ReverseRepoREListingDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed change and delete events for this table, raised with the typed row and action when
        ''' handlers are attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoREListingDataRowChanging As ReverseRepoREListingDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoREListingDataRowChanged As ReverseRepoREListingDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoREListingDataRowDeleting As ReverseRepoREListingDataRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
