' Defines two typed tables nested in the DsProBndBo data set, each wrapping a DataTable with named
' column fields, typed rows and typed accessors. ReverseRepoREListingDataDataTable builds a fixed
' eleven-column schema keyed on qEventTrxID. Rows are created through NewRow, which routes through
' NewRowFromBuilder, filled by position through ItemArray, and found again by key. Its base row
' events are re-raised as typed events, and a shared schema method describes the table to XML
' serialization without adding the same data set schema twice. sp_RPTMSTTRNDetailsDataTable holds
' column fields and read-only accessors, filled by its constructors. Option Strict Off allows the
' implicit narrowing and late binding these CType casts and calls rely on.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits System.Data.DataSet
        
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits System.Data.TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has run its own RowDeleted handling,
            ''' so untyped handlers always see the deletion first; the argument carries the row cast
            ''' to ReverseRepoREListingDataRow plus the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleted As ReverseRepoREListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already created and filled. It must come from this table's
            ''' NewRow or NewReverseRepoREListingDataRow: a row built by another table, or one
            ''' already added, makes Rows.Add throw. The key rules set in InitClass also apply here,
            ''' so a null or duplicate qEventTrxID is rejected with an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, returning the attached row so the caller
            ''' can keep editing it or read it back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoREListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date, ByVal TotalCollateralValue As Decimal, ByVal TotalNetMarginValue As Decimal, ByVal qFacilityID As String, ByVal NewMarketValue As Double, ByVal Threshold As Double) As ReverseRepoREListingDataRow
                ' NewRow produces a ReverseRepoREListingDataRow because NewRowFromBuilder is
                ' overridden below; that is why this cast succeeds.
                Dim rowReverseRepoREListingDataRow As ReverseRepoREListingDataRow = CType(Me.NewRow,ReverseRepoREListingDataRow)
                ' The array is matched to columns by position, not by name, so its order must stay
                ' the same as the order of Columns.Add in InitClass. For example, element 3 (Rate)
                ' lands in the fourth column, Rate, and element 10 (Threshold) lands in the
                ' eleventh. Reordering either list silently swaps values or fails on type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate, TotalCollateralValue, TotalNetMarginValue, qFacilityID, NewMarketValue, Threshold}
                ' Values go into the row while it is still detached, so the ReadOnly, MaxLength
                ' and non-null rules are checked here or in Rows.Add, before the row becomes
                ' visible in the table.
                rowReverseRepoREListingDataRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowReverseRepoREListingDataRow)
                Return rowReverseRepoREListingDataRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass creates on qEventTrxID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoREListingDataRow
                ' Rows.Find takes the key as an object array with one element per key column; here
                ' there is exactly one. It returns Nothing when no row has that key, so callers
                ' must test the result before using it.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoREListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new table that it creates through
                ' CreateInstance, so the object is this typed class and the cast holds. No rows
                ' are copied.
                Dim cln As ReverseRepoREListingDataDataTable = CType(MyBase.Clone,ReverseRepoREListingDataDataTable)
                ' After cloning, each typed column field is reassigned by name from the clone's
                ' own Columns collection. This makes the copy's accessors refer to the copy's
                ' columns and not to the source's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base table calls this whenever it needs a blank table of the same kind, for
                ' example in Clone and Copy. Without it those copies would be plain DataTable
                ' objects and the casts to the typed class would fail.
                Return New ReverseRepoREListingDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnTotalCollateralValue = MyBase.Columns("TotalCollateralValue")
                Me.columnTotalNetMarginValue = MyBase.Columns("TotalNetMarginValue")
                Me.columnqFacilityID = MyBase.Columns("qFacilityID")
                Me.columnNewMarketValue = MyBase.Columns("NewMarketValue")
                Me.columnThreshold = MyBase.Columns("Threshold")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSettCurrency = New System.Data.DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRate = New System.Data.DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnAmount = New System.Data.DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnTotalCollateralValue = New System.Data.DataColumn("TotalCollateralValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCollateralValue)
                Me.columnTotalNetMarginValue = New System.Data.DataColumn("TotalNetMarginValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetMarginValue)
                Me.columnqFacilityID = New System.Data.DataColumn("qFacilityID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFacilityID)
                Me.columnNewMarketValue = New System.Data.DataColumn("NewMarketValue", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValue)
                Me.columnThreshold = New System.Data.DataColumn("Threshold", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                ' The last argument makes this unique constraint the primary key on qEventTrxID,
                ' which is what Rows.Find and FindByqEventTrxID look up.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' qEventTrxID must be present, unique and at most 19 characters long. A
                ' 20-character value, a repeat of an existing key or a DBNull is rejected with an
                ' exception when the value is set or when the row is added.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                Me.columnqEventTrxID.MaxLength = 19
                ' qCPCode and SettCurrency are required, with a limit of 20 and 3 characters. For
                ' example, a four-character currency value such as "ABCD" raises an
                ' ArgumentException.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate, Amount and NewMarketValue are ReadOnly. Assigning these columns on a row
                ' that is already in the table raises an exception, so their values are expected
                ' when the row is first filled, as the Add overload does through ItemArray.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                ' MaturityDate is required. The numeric columns other than the ReadOnly ones, and
                ' qFacilityID (at most 26 characters), accept DBNull.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFacilityID.MaxLength = 26
                Me.columnNewMarketValue.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoREListingDataRow() As ReverseRepoREListingDataRow
                ' Returns a detached row that carries this table's schema but is not yet in Rows.
                ' It appears in the table only after AddReverseRepoREListingDataRow(row) is
                ' called.
                Return CType(Me.NewRow,ReverseRepoREListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow calls this to make each row object, so every row this table makes is the
                ' typed row class.
                Return New ReverseRepoREListingDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it builds arrays of rows, so
                ' those arrays hold the typed rows.
                Return GetType(ReverseRepoREListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event fires only when at least one
                ' handler is attached. With no subscribers, no event-args object is created.
                MyBase.OnRowChanged(e)
                If (Not (Me.ReverseRepoREListingDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanged(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires before a change is committed to the row. It uses the same base-first,
                ' subscriber-only pattern as OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoREListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanging(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleted(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires before a row is marked deleted. The row's values can still be read here,
                ' whereas by OnRowDeleted they can only be read through the original version.
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleting(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                ' Rows.Remove takes the row out of the collection at once, so no Deleted row
                ' remains for a later update to send to a database. Calling Delete on the row
                ' instead keeps it marked as deleted until changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set is created only to read its Namespace and serializable schema.
                ' No rows in it are used.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements, from zero up, from the XML
                ' Schema namespace. Decimal.MaxValue is how XmlSchemaAny expresses an unbounded
                ' MaxOccurs, and Lax processing validates only the elements it has definitions
                ' for.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace; MaxOccurs keeps its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes are fixed values, so a reader of the schema can identify the
                ' owning data set's namespace and the exact typed table class by name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoREListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that must appear in the schema set exactly once, under its
                ' target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below is needed only when the set already holds schemas
                ' under the same target namespace. Otherwise control falls straight through to the
                ' Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The data set's schema is written once into s1; each candidate schema
                        ' already in the set is then written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so bytes left over from a longer
                            ' earlier schema cannot change its length or its contents.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match without reading any bytes. For
                            ' example, 4096 bytes against 4100 skips straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left their positions at
                                ' the end, and ReadByte there would return -1.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step and stops at the first
                                ' pair that differs or when s1 is exhausted. The loop body is
                                ' empty because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean this schema is already
                                ' in the set, so the method returns without adding it again.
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
                ' Reached when no schema shares the target namespace, or when no stored schema
                ' passed the comparison, so the data set schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn returned by the matching accessor property below.
            ''' The fields are assigned when the table builds its columns in the parameterless
            ''' constructor, and are otherwise left for InitVars to fill.
            ''' </summary>
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnInvType As System.Data.DataColumn
            
            Private columnBondDesc As System.Data.DataColumn
            
            Private columnIslamic As System.Data.DataColumn
            
            Private columnAssetClass As System.Data.DataColumn
            
            Private columnMTDUnrealisedGnL As System.Data.DataColumn
            
            Private columnMTDUnrealisedFxGnL As System.Data.DataColumn
            
            Private columnMTDUnrealisedAmortAccre As System.Data.DataColumn
            
            Private columnMTDAccruedInterest As System.Data.DataColumn
            
            Private columnMTDECL As System.Data.DataColumn
            
            Private columnMTDRealisedGnL As System.Data.DataColumn
            
            Private columnMTDRealisedFXGnL As System.Data.DataColumn
            
            Private columnMTDRealisedAmortAccre As System.Data.DataColumn
            
            Private columnMTDRealisedAccInt As System.Data.DataColumn
            
            Private columnYTDUnrealisedAmortAccre As System.Data.DataColumn
            
            Private columnYTDAccruedInterest As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnCoupon As System.Data.DataColumn
            
            Private columnPriceCurr As System.Data.DataColumn
            
            Private columnRating As System.Data.DataColumn
            
            Private columnRatingAgency As System.Data.DataColumn
            
            Private columnSectorName As System.Data.DataColumn
            
            Private columnACCDesc As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnAmortAccreation As System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnLastMarketValue As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnLastYearAccrInt As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass so the columns are created on a table that
                ' already has its final name.
                MyBase.New
                Me.TableName = "sp_RPTMSTTRNDetails"
                ' Column and constraint setup runs between BeginInit and EndInit, so the table
                ' treats it as one initialization step and completes any deferred work at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies table-level settings from another table without building any columns or
                ' copying any rows.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its data set. For example, a table set to CaseSensitive True inside a
                ' data set set to False gets True here; a table that matches its data set leaves
                ' the new table free to follow whatever data set it joins. Locales are compared by
                ' their culture name strings.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data first, so InitVars
                ' runs only after the columns it reads from the Columns collection already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    ' Returns the cached field and performs no lookup by name, so the result
                    ' depends on which constructor ran. After the parameterless constructor it is
                    ' the column that constructor created; after the table-copying constructor no
                    ' column has been assigned and it is Nothing.
                    Return Me.columnqMasterID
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
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInvType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBondDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIslamic
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetClassColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' The accessors from here on return the MTD column fields one by one. Like the others,
            ''' each hands out the live DataColumn object, not a description of it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedFxGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedFxGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDAccruedInterestColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDECLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDECL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedFXGnLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAccIntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedAccInt
                End Get
            End Property
            
            ''' <summary>
            ''' The YTD accessors follow the same pattern. Code that needs a column by name can use
            ''' these instead of string lookups, so a misspelled name fails at compile time, not at
            ''' run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDUnrealisedAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnYTDUnrealisedAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDAccruedInterestColumn() As System.Data.DataColumn
                Get
                    Return Me.columnYTDAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseDate, PurchaseYTM and Coupon are reached through these properties in the
            ''' same way. The data type of each column is fixed when the column is created, not by
            ''' the property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCoupon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRating
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingAgencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRatingAgency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ACCDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnACCDesc
                End Get
            End Property
            
            ''' <summary>
            ''' The cost and valuation accessors that follow return the column objects themselves,
            ''' so setting DefaultValue, AllowDBNull or Expression through them changes the schema
            ''' for every row in this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Like every accessor here, this returns the shared column object, so changes made to
            ''' its properties apply to the table itself and not to a copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
