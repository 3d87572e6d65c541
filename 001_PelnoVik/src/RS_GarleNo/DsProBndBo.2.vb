' Defines two strongly typed DataTable classes nested in the DsProBndBo DataSet. The first is
' ReverseRepoREListingData, keyed by qEventTrxID. It lays out its columns and constraints, adds,
' finds and removes typed rows, re-raises the base row events with typed rows, and publishes an
' XML schema for the table. Its column order in InitClass fixes the value order that
' AddReverseRepoREListingDataRow writes through ItemArray. Its InitVars must run whenever columns
' exist without the typed fields being set. The second is sp_RPTMSTTRNDetails, which holds one
' DataColumn field per column, sets up the table in its constructors and exposes each column
' through a read-only property.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class ReverseRepoREListingDataDataTable
        Inherits TypedTableBase(Of ReverseRepoREListingDataRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the base DataTable has handled the deletion, and only when
        ''' a handler is attached. It carries the typed row and the DataRowAction. By then the row
        ''' is in the Deleted state, so a handler reading its current values gets a
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ReverseRepoREListingDataRowDeleted As ReverseRepoREListingDataRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already built by this table, usually from NewReverseRepoREListingDataRow.
        ''' Rows.Add applies the table's constraints at this point, so a null qEventTrxID or a key
        ''' already in the table makes the add fail. The row then stays detached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The eleven parameters go into ItemArray by
        ''' position, so their order must match the column order created in InitClass. For example,
        ''' the fourth argument lands in Rate (index 3) and the last in Threshold (index 10).
        ''' Reordering columns in InitClass without changing this array would silently put values in
        ''' the wrong columns, or fail on a type conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddReverseRepoREListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date, ByVal TotalCollateralValue As Decimal, ByVal TotalNetMarginValue As Decimal, ByVal qFacilityID As String, ByVal NewMarketValue As Double, ByVal Threshold As Double) As ReverseRepoREListingDataRow
            Dim rowReverseRepoREListingDataRow As ReverseRepoREListingDataRow = CType(Me.NewRow,ReverseRepoREListingDataRow)
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate, TotalCollateralValue, TotalNetMarginValue, qFacilityID, NewMarketValue, Threshold}
            ' Each value is converted to its column's type here, and strings longer than the
            ' column's MaxLength are rejected before the row joins the table.
            rowReverseRepoREListingDataRow.ItemArray = columnValuesArray
            ' Key constraints are checked only here, so a duplicate qEventTrxID fails at this
            ' line, after the row object already exists.
            Me.Rows.Add(rowReverseRepoREListingDataRow)
            Return rowReverseRepoREListingDataRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key; this works only because InitClass registers qEventTrxID's
        ''' unique constraint as the primary key. It returns Nothing when no row matches. String
        ''' comparison follows the table's CaseSensitive setting, so "abc" and "ABC" match only when
        ''' that setting is off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoREListingDataRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoREListingDataRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's schema without its rows. The base Clone builds the new instance
        ''' through CreateInstance and gives it this table's columns. InitVars then re-reads every
        ''' column by name, so the typed column fields refer to the clone's own DataColumn objects
        ''' rather than to this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As ReverseRepoREListingDataDataTable = CType(MyBase.Clone,ReverseRepoREListingDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever it needs a fresh table (Clone, Copy and similar),
        ''' so copies keep this typed class instead of falling back to a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New ReverseRepoREListingDataDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each typed column field to the column of the same name already present in Columns.
        ''' It is needed after deserialization or cloning, where the columns exist but the fields
        ''' were never assigned. A name that is not found leaves the field as Nothing, so these
        ''' strings must stay in step with the names given in InitClass.
        ''' </summary>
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
        
        ''' <summary>
        ''' Creates the table's schema from nothing: eleven columns in a fixed order, then their
        ''' constraints. That order is the ItemArray order relied on by
        ''' AddReverseRepoREListingDataRow, so columns must not be reordered or inserted without
        ''' updating it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnTotalCollateralValue = New DataColumn("TotalCollateralValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCollateralValue)
            Me.columnTotalNetMarginValue = New DataColumn("TotalNetMarginValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNetMarginValue)
            Me.columnqFacilityID = New DataColumn("qFacilityID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFacilityID)
            Me.columnNewMarketValue = New DataColumn("NewMarketValue", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewMarketValue)
            Me.columnThreshold = New DataColumn("Threshold", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold)
            ' The final True argument makes this unique constraint the table's primary key. That
            ' is what lets Rows.Find, and therefore FindByqEventTrxID, work on qEventTrxID.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            ' The key column must be present, distinct and at most 19 characters long. Any row
            ' breaking one of these cannot be added.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            ' qCPCode and SettCurrency are required, with at most 20 and 3 characters
            ' respectively.
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            ' Rate, Amount and NewMarketValue are read-only columns. Code that edits these values
            ' on an existing row gets a ReadOnlyException, so such values have to be supplied when
            ' the row is first filled.
            Me.columnRate.ReadOnly = true
            Me.columnAmount.ReadOnly = true
            ' MaturityDate is the only non-string column that must hold a value.
            ' TotalCollateralValue, TotalNetMarginValue, qFacilityID and Threshold may stay
            ' DBNull, and qFacilityID is limited to 26 characters when present.
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFacilityID.MaxLength = 26
            Me.columnNewMarketValue.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying the column defaults. It belongs to no row collection
        ''' until passed to AddReverseRepoREListingDataRow, and constraints are not checked until
        ''' then.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewReverseRepoREListingDataRow() As ReverseRepoREListingDataRow
            Return CType(Me.NewRow,ReverseRepoREListingDataRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, which is why every row this table creates is a
        ''' ReverseRepoREListingDataRow. The casts in the Add, Find and event methods depend on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ReverseRepoREListingDataRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it builds typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ReverseRepoREListingDataRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so subscribers to the plain RowChanged event run before the typed
        ''' event. The backing-field test skips building the typed event arguments when nobody
        ''' listens. The cast of e.Row holds because every row of this table comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReverseRepoREListingDataRowChangedEvent) Is Nothing) Then
                RaiseEvent ReverseRepoREListingDataRowChanged(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a handler of the base event or
        ''' the typed event stops the change from being applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReverseRepoREListingDataRowChangingEvent) Is Nothing) Then
                RaiseEvent ReverseRepoREListingDataRowChanging(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked Deleted, with the same base-first order and listener
        ''' check as OnRowChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReverseRepoREListingDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReverseRepoREListingDataRowDeleted(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row is marked Deleted. The typed handler still sees the row's current
        ''' values here, unlike in the Deleted event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReverseRepoREListingDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReverseRepoREListingDataRowDeleting(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, behaving like Delete followed
        ''' by AcceptChanges. No Deleted-state row remains for later change tracking, unlike calling
        ''' Delete on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies an XML schema type for this table when it is serialized alone. The type is a
        ''' sequence made of any number of elements from the XML Schema namespace (the inline
        ''' schema) followed by one element from the diffgram namespace (the data). It is tagged
        ''' with two fixed attributes: the DataSet namespace and the table type name. The whole
        ''' DataSet schema is also placed in xs unless an identical copy is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' This DataSet instance is created only to read its Namespace and its serializable
            ' schema. It holds no data.
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeated without limit. The diffgram part below must appear at least once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ReverseRepoREListingDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Adding a second schema for the same target namespace to an XmlSchemaSet can cause
            ' conflicts. So when xs already holds schemas for this namespace, each one is
            ' serialized and compared byte for byte with the DataSet's own schema, and the method
            ' returns early on an exact match.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet schema written once. s2 is reused for every candidate
                ' schema in xs.
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is cut back to empty before each candidate, so bytes left over from a
                        ' longer earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte loop
                        ' runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, and the loop stops at the end of s1
                            ' or just after the first unequal byte pair. With 3-byte streams that
                            ' differ in their second byte, both positions end at 2, which is not
                            ' 3, so there is no match. With identical streams s1 reaches position
                            ' 3 and the schema counts as already present.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return on a match and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or when none of them matched byte
            ' for byte. Either way the DataSet schema is added before the type is returned.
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
        Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
        
        ''' <summary>
        ''' Each column field holds this table's DataColumn for one result column and is what the
        ''' matching ...Column property returns. The fields stay Nothing until the constructor's
        ''' InitClass call or the deserialization constructor's InitVars call assigns them.
        ''' </summary>
        Private columnqMasterID As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnInvType As DataColumn
        
        Private columnBondDesc As DataColumn
        
        Private columnIslamic As DataColumn
        
        Private columnAssetClass As DataColumn
        
        Private columnMTDUnrealisedGnL As DataColumn
        
        Private columnMTDUnrealisedFxGnL As DataColumn
        
        Private columnMTDUnrealisedAmortAccre As DataColumn
        
        Private columnMTDAccruedInterest As DataColumn
        
        Private columnMTDECL As DataColumn
        
        Private columnMTDRealisedGnL As DataColumn
        
        Private columnMTDRealisedFXGnL As DataColumn
        
        Private columnMTDRealisedAmortAccre As DataColumn
        
        Private columnMTDRealisedAccInt As DataColumn
        
        Private columnYTDUnrealisedAmortAccre As DataColumn
        
        Private columnYTDAccruedInterest As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnCoupon As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnRating As DataColumn
        
        Private columnRatingAgency As DataColumn
        
        Private columnSectorName As DataColumn
        
        Private columnACCDesc As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnAmortAccreation As DataColumn
        
        Private columnUnrealisedGainsExchg As DataColumn
        
        Private columnUnrealisedGainsStock As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnAccruedInterest As DataColumn
        
        Private columnLastYearAccrInt As DataColumn
        
        ''' <summary>
        ''' This field belongs to this table only. It is a different DataColumn from the
        ''' MaturityDate column of ReverseRepoREListingData even though the name is the same.
        ''' </summary>
        Private columnMaturityDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_RPTMSTTRNDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the DataColumn object itself, not a cell value, for use
        ''' in column lookups, expressions or binding. It returns Nothing if the field has not been
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvTypeColumn() As DataColumn
            Get
                Return Me.columnInvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondDescColumn() As DataColumn
            Get
                Return Me.columnBondDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicColumn() As DataColumn
            Get
                Return Me.columnIslamic
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AssetClassColumn() As DataColumn
            Get
                Return Me.columnAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDUnrealisedGnLColumn() As DataColumn
            Get
                Return Me.columnMTDUnrealisedGnL
            End Get
        End Property
        
        ''' <summary>
        ''' The Unrealised and Realised month-to-date columns come in parallel groups of properties.
        ''' Each property is tied only to its own backing field, so a rename must change the field,
        ''' the property and the column name together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDUnrealisedFxGnLColumn() As DataColumn
            Get
                Return Me.columnMTDUnrealisedFxGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDUnrealisedAmortAccreColumn() As DataColumn
            Get
                Return Me.columnMTDUnrealisedAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDAccruedInterestColumn() As DataColumn
            Get
                Return Me.columnMTDAccruedInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDECLColumn() As DataColumn
            Get
                Return Me.columnMTDECL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDRealisedGnLColumn() As DataColumn
            Get
                Return Me.columnMTDRealisedGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDRealisedFXGnLColumn() As DataColumn
            Get
                Return Me.columnMTDRealisedFXGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDRealisedAmortAccreColumn() As DataColumn
            Get
                Return Me.columnMTDRealisedAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MTDRealisedAccIntColumn() As DataColumn
            Get
                Return Me.columnMTDRealisedAccInt
            End Get
        End Property
        
        ''' <summary>
        ''' The YTD properties follow the same one-field-per-property pattern as the month-to-date
        ''' group above them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YTDUnrealisedAmortAccreColumn() As DataColumn
            Get
                Return Me.columnYTDUnrealisedAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YTDAccruedInterestColumn() As DataColumn
            Get
                Return Me.columnYTDAccruedInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponColumn() As DataColumn
            Get
                Return Me.columnCoupon
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatingColumn() As DataColumn
            Get
                Return Me.columnRating
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatingAgencyColumn() As DataColumn
            Get
                Return Me.columnRatingAgency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SectorNameColumn() As DataColumn
            Get
                Return Me.columnSectorName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCDescColumn() As DataColumn
            Get
                Return Me.columnACCDesc
            End Get
        End Property
        
        ''' <summary>
        ''' UnitFaceValue, CostSC and CostFC each have their own DataColumn. Their values are read
        ''' from the row by column and are not derived from one another anywhere in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        ''' <summary>
        ''' The properties in this group end with LastMarketValueColumn. Columns such as
        ''' AccruedInterest, LastYearAccrInt and MaturityDate have backing fields declared above,
        ''' but this group gives them no properties, so code in this class reads those columns only
        ''' through their fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
