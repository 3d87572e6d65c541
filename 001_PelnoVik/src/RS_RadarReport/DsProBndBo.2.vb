' Defines part of a typed ADO.NET DataSet, DsProBndBo, with two report tables: reverse-repo
' listing rows keyed by qEventTrxID, and the opening members of the sp_RPTMSTTRNDetails table.
' Rows are created through NewRow, which the base table routes to NewRowFromBuilder so each row is
' the typed class; they are then filled and added with Rows.Add. InitClass builds the reverse-repo
' columns, their constraints and the primary key that FindByqEventTrxID depends on, while InitVars
' re-reads the same fields by column name after Clone or deserialization, so the two must stay in
' step. Row change and delete notifications pass through the base DataTable first and are then
' re-raised as typed events. GetTypedTableSchema supplies the XML schema type for a table
' serialized on its own, adding the dataset schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has marked a row deleted, carrying the
            ''' row as the typed class together with the DataRowAction the base table reported.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleted As ReverseRepoREListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built with NewReverseRepoREListingDataRow and filled in.
            ''' Rows.Add rejects a row that belongs to another table or is already in this one, and
            ''' checks constraints at that point, so a row missing qEventTrxID, qCPCode,
            ''' SettCurrency or MaturityDate fails here, and so does a second row with a qEventTrxID
            ''' already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it so the caller can keep a
            ''' reference. Rate, Amount, MaturityDate and the other numeric and date values are
            ''' value-type parameters, so this overload cannot leave those columns null; use the
            ''' row-based overload for that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoREListingDataRow( _
                        ByVal qEventTrxID As String,  _
                        ByVal qCPCode As String,  _
                        ByVal SettCurrency As String,  _
                        ByVal Rate As Double,  _
                        ByVal Amount As Decimal,  _
                        ByVal MaturityDate As Date,  _
                        ByVal TotalCollateralValue As Decimal,  _
                        ByVal TotalNetMarginValue As Decimal,  _
                        ByVal qFacilityID As String,  _
                        ByVal NewMarketValue As Double,  _
                        ByVal Threshold As Double) As ReverseRepoREListingDataRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows made by this table.
                Dim rowReverseRepoREListingDataRow As ReverseRepoREListingDataRow = CType(Me.NewRow,ReverseRepoREListingDataRow)
                ' Values must be in column ordinal order as InitClass adds the columns: index 0 is
                ' qEventTrxID, index 3 is Rate and index 10 is Threshold. Reordering the
                ' Columns.Add calls without matching this array would put values in the wrong
                ' columns or fail on type conversion, for example a currency code string landing
                ' in the Double Rate column.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate, TotalCollateralValue, TotalNetMarginValue, qFacilityID, NewMarketValue, Threshold}
                ' ItemArray sets every column in one step; its checks on type and MaxLength run
                ' here, so an over-long qEventTrxID throws before the row reaches the table.
                rowReverseRepoREListingDataRow.ItemArray = columnValuesArray
                ' The row joins the table in the Added state, and the unique key and not-null
                ' rules are enforced at this point, raising the typed RowChanging and RowChanged
                ' events with the Add action.
                Me.Rows.Add(rowReverseRepoREListingDataRow)
                Return rowReverseRepoREListingDataRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by qEventTrxID, the single primary-key column set up in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoREListingDataRow
                ' Rows.Find takes the key as an array with one element per key column; it returns
                ' Nothing when no row has that key, so callers must check the result before using
                ' it. String comparison follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's schema without its rows and returns the copy as the typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new instance through CreateInstance, which is why the
                ' cast to the typed table holds.
                Dim cln As ReverseRepoREListingDataDataTable = CType(MyBase.Clone,ReverseRepoREListingDataDataTable)
                ' Points the copy's column fields at the copy's own columns; without this the
                ' typed column accessors on the clone would not refer to the columns the clone
                ' actually holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by base DataTable operations such as Clone that need a fresh, empty instance
            ''' of the same typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ReverseRepoREListingDataDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field by looking the column up by name in an existing column
            ''' collection, as opposed to InitClass, which creates them. Used after Clone and after
            ''' deserialization, when the columns already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string lookup returns Nothing if no column of that name exists, so renaming
                ' a column in InitClass without renaming it here leaves the field Nothing.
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
            ''' Creates the eleven columns in a fixed order, then applies the key, length, null and
            ''' read-only rules; the order defines the ordinals that AddReverseRepoREListingDataRow
            ''' relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column an XML child element when the table is
                ' written as XML.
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
                Me.columnTotalCollateralValue = New Global.System.Data.DataColumn("TotalCollateralValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCollateralValue)
                Me.columnTotalNetMarginValue = New Global.System.Data.DataColumn("TotalNetMarginValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetMarginValue)
                Me.columnqFacilityID = New Global.System.Data.DataColumn("qFacilityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFacilityID)
                Me.columnNewMarketValue = New Global.System.Data.DataColumn("NewMarketValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValue)
                Me.columnThreshold = New Global.System.Data.DataColumn("Threshold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                ' The final True makes this unique constraint the table's primary key, which is
                ' what lets Rows.Find and FindByqEventTrxID search by qEventTrxID; a duplicate key
                ' raises a ConstraintException when the row is added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' qEventTrxID, qCPCode, SettCurrency and MaturityDate are the only columns here
                ' that refuse DBNull; the rest may stay empty.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' String lengths are capped per column: 19 for qEventTrxID, 20 for qCPCode, 3 for
                ' SettCurrency and 26 for qFacilityID. Assigning a 4-character currency string
                ' raises an ArgumentException instead of being truncated.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate, Amount and NewMarketValue are read-only; once a row is attached to the
                ' table, writing to these columns throws, so their values have to be supplied
                ' while the row is being built.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFacilityID.MaxLength = 26
                Me.columnNewMarketValue.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with default values; it is not in the table until
            ''' passed to AddReverseRepoREListingDataRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoREListingDataRow() As ReverseRepoREListingDataRow
                ' NewRow produces the typed row through NewRowFromBuilder, so this cast cannot
                ' fail.
                Return CType(Me.NewRow,ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' Hook the base table calls whenever it needs a row object, making NewRow, Clone and
            ''' loading produce the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ReverseRepoREListingDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, used where it builds row arrays of
            ''' that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied; the base handler runs first, so
            ''' DataTable.RowChanged subscribers are notified before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event backing field is Nothing when no handler is attached, so the
                ' typed event arguments are only built when someone is listening.
                If (Not (Me.ReverseRepoREListingDataRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so handlers can tell an Add from a
                    ' Change, Delete, Commit or Rollback.
                    RaiseEvent ReverseRepoREListingDataRowChanged(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied; an exception thrown from a typed Changing handler
            ''' reaches the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoREListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanging(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after Delete; the row passed on is in the Deleted state, so its current values
            ''' can no longer be read without asking for the original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleted(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, giving typed handlers the row while its current values
            ''' are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleting(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection at once instead of marking it deleted, so no
            ''' Deleted state is left for a later change-tracking pass to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema for this table type to XML serialization; it returns a complex
            ''' type that only describes the wrapper and adds the full dataset schema to the
            ''' caller's set xs as a side effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type is built first and is returned on both paths below, whether or
                ' not the dataset schema is added.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance provides the namespace and the full schema that the
                ' returned type refers to.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard allows any elements from the XML Schema namespace, where the
                ' inline schema is written.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maximum, so any
                ' number of schema elements may appear, including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must appear at least once and takes elements from the
                ' diffgram namespace, which carries the table's rows and their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the dataset's namespace, and tableTypeName
                ' to the typed table's class name, so a reader can tell which typed table the XML
                ' belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoREListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the complete dataset schema; it is added to xs only if the set does not
                ' already hold an identical copy.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas under the same target namespace are compared; if none exist the
                ' method goes straight to adding the dataset schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized dataset schema and s2 is reused for each candidate
                    ' already in the set, so both are closed in the Finally block on every path,
                    ' including the early Return.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once before the loop and compared against
                        ' each candidate in turn.
                        dsSchema.Write(s1)
                        ' A namespace can hold several schemas, so each one under the target
                        ' namespace is checked until a match is found.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps bytes from the previous
                            ' candidate from being left in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot be identical, so the byte comparison runs
                            ' only when both streams are the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' differing pair or at the end of s1. With two 500-byte streams
                                ' that first differ at index 119, s1.Position stops at 120, which
                                ' does not equal 500, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match: the set already
                                ' has this schema, so the type is returned without adding a
                                ' duplicate.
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
                ' No matching schema was found, so the dataset schema is registered in the
                ' caller's set before the wrapper type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn object for one column of this table and is
            ''' handed out unchanged by the matching Column property, so typed code can index rows
            ''' by column object instead of by name or ordinal.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnInvType As Global.System.Data.DataColumn
            
            Private columnBondDesc As Global.System.Data.DataColumn
            
            Private columnIslamic As Global.System.Data.DataColumn
            
            Private columnAssetClass As Global.System.Data.DataColumn
            
            Private columnMTDUnrealisedGnL As Global.System.Data.DataColumn
            
            Private columnMTDUnrealisedFxGnL As Global.System.Data.DataColumn
            
            Private columnMTDUnrealisedAmortAccre As Global.System.Data.DataColumn
            
            Private columnMTDAccruedInterest As Global.System.Data.DataColumn
            
            Private columnMTDECL As Global.System.Data.DataColumn
            
            Private columnMTDRealisedGnL As Global.System.Data.DataColumn
            
            Private columnMTDRealisedFXGnL As Global.System.Data.DataColumn
            
            Private columnMTDRealisedAmortAccre As Global.System.Data.DataColumn
            
            Private columnMTDRealisedAccInt As Global.System.Data.DataColumn
            
            Private columnYTDUnrealisedAmortAccre As Global.System.Data.DataColumn
            
            Private columnYTDAccruedInterest As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnCoupon As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnRating As Global.System.Data.DataColumn
            
            Private columnRatingAgency As Global.System.Data.DataColumn
            
            Private columnSectorName As Global.System.Data.DataColumn
            
            Private columnACCDesc As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnLastYearAccrInt As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its columns already created, ready to receive rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are created, so it is in place for
                ' anything that reads it during setup.
                Me.TableName = "sp_RPTMSTTRNDetails"
                ' BeginInit and EndInit bracket the column setup so that the table treats
                ' InitClass as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table that belongs to a DataSet;
            ''' table.DataSet must not be Nothing, or the comparisons below throw a
            ''' NullReferenceException. Only settings are copied, not columns or rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its DataSet;
                ' otherwise it is left unset so this table keeps following its DataSet's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so a table on the same culture as
                ' its DataSet keeps inheriting the DataSet's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied only when the source table overrides its DataSet's
                ' namespace, for the same reason as CaseSensitive and Locale above.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor restores the columns and rows from
            ''' the serialized data, and the fields must then be re-bound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor recreates the columns, but the typed column fields are not
                ' set by it.
                MyBase.New(info, context)
                ' InitVars finds the restored columns by name and stores them in the fields, so
                ' the Column properties work on a deserialized table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field unchanged; it is Nothing until the
            ''' constructor or InitVars has filled it, and it changes only when the table is
            ''' rebuilt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBondDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIslamic
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedFxGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedFxGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDAccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDECLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDECL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedAccInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDUnrealisedAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYTDUnrealisedAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDAccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYTDAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCoupon
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRating
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingAgencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatingAgency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ACCDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnACCDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' These accessors depend on the field being re-bound after Clone or deserialization; a
            ''' column renamed in one place but not in InitVars leaves its property returning
            ''' Nothing on such a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
