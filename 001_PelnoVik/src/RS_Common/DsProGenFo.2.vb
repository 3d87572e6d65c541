' Defines two typed tables nested in the DsProGenFo DataSet: an instruction-history table whose
' full column schema is built here, and an instruction table whose column fields, accessors,
' constructors and row lookups are declared here. In the history table, InitClass builds every
' column, length limit and the primary key. NewFoDORDAVIOInstructionTrnHstRow goes through NewRow
' into NewRowFromBuilder, so every row the table creates is of the typed row class. That guarantee
' is what lets the four OnRow overrides and the indexer cast rows without checking.
' GetTypedTableSchema describes the history table for XML serialization and adds the DataSet
' schema to the caller's schema set unless an equal copy is already there.
Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base class has handled the change but before the row
        ''' is committed, so a handler that throws aborts the add or edit. The argument wraps the
        ''' same row and action the base event carries.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnHstRowChanging As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row has been added, edited or committed. Handlers see
        ''' the new values, and an exception thrown here no longer stops the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnHstRowChanged As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted, both for Delete calls and for
        ''' RemoveFoDORDAVIOInstructionTrnHstRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnHstRowDeleting As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted or Detached state. Reading
        ''' current values from it at that point throws, so handlers should rely on the row
        ''' reference or the action only.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnHstRowDeleted As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
        
        ''' <summary>
        ''' Builds the column set in a fixed order, so a column's ordinal is its position in this
        ''' list; HistoryDate is 0 and qInstructionID is 1. It then adds the primary key and sets
        ''' the per-column rules. Because each column field is assigned here, the column accessors
        ''' return Nothing until this has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes every column serialize as a child element of the row, not
            ' as an attribute. That choice shapes the XML that the schema from GetTypedTableSchema
            ' describes.
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqRepresentativeID = New Global.System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' Unit is stored as Decimal, while PriceMax and PriceMin are Double. Arithmetic that
            ' mixes them needs an explicit conversion, and prices may carry binary rounding that
            ' Unit does not.
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnPriceType = New Global.System.Data.DataColumn("PriceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceType)
            ' PriceMax and PriceMin are separate non-null Double columns. No rule here ties one to
            ' the other, so nothing rejects a row whose PriceMin is above its PriceMax.
            Me.columnPriceMax = New Global.System.Data.DataColumn("PriceMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceMax)
            Me.columnPriceMin = New Global.System.Data.DataColumn("PriceMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceMin)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnEmail_Status = New Global.System.Data.DataColumn("Email_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Status)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCreated_TimeStamp = New Global.System.Data.DataColumn("Created_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_TimeStamp)
            Me.columnCreated_User = New Global.System.Data.DataColumn("Created_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_User)
            Me.columnCancelled_TimeStamp = New Global.System.Data.DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
            Me.columnCancelled_User = New Global.System.Data.DataColumn("Cancelled_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_User)
            Me.columnExecuted_TimeStamp = New Global.System.Data.DataColumn("Executed_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
            Me.columnExecuted_User = New Global.System.Data.DataColumn("Executed_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_User)
            ' The final True marks the constraint as the primary key, so qInstructionID becomes
            ' the table's PrimaryKey and Rows.Find can look a row up by instruction ID. Adding a
            ' second row with an ID already present throws ConstraintException, whether the row is
            ' added directly or through a merge. The name Constraint1 is what appears in that
            ' error and in Constraints lookups.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInstructionID}, true))
            ' Every one of the 22 columns is set to AllowDBNull False and none gets a
            ' DefaultValue. A row from NewFoDORDAVIOInstructionTrnHstRow therefore needs a value
            ' in every column, including the Cancelled and Executed stamps and users, before it
            ' can be added. Otherwise the add throws NoNullAllowedException.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.Unique = true
            ' MaxLength applies only to the String columns and is counted in characters. Assigning
            ' a 20-character ID throws ArgumentException at the time of assignment, not when the
            ' row is added. For example, "ABCDEFGHIJKLMNOPQRS" (19 characters) is accepted and one
            ' more character is rejected.
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnUnit.AllowDBNull = false
            Me.columnPriceType.AllowDBNull = false
            Me.columnPriceType.MaxLength = 25
            Me.columnPriceMax.AllowDBNull = false
            Me.columnPriceMin.AllowDBNull = false
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 150
            Me.columnExpiryDate.AllowDBNull = false
            Me.columnEmail_Status.AllowDBNull = false
            Me.columnEmail_Status.MaxLength = 150
            Me.columnStatus.AllowDBNull = false
            ' Status holds at most one character, so a code such as "E" fits and "EX" throws.
            ' qProductType is limited to 3 characters and qTrnCode to 4 in the same way.
            Me.columnStatus.MaxLength = 1
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            Me.columnCancelled_TimeStamp.AllowDBNull = false
            Me.columnCancelled_User.AllowDBNull = false
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_TimeStamp.AllowDBNull = false
            Me.columnExecuted_User.AllowDBNull = false
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
            ' NewRow goes through NewRowFromBuilder, which always builds a
            ' FoDORDAVIOInstructionTrnHstRow, so this cast holds. The row is not in the table until it
            ' is added to Rows.
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The DataTable calls this whenever it needs a new row, including from NewRow, from
        ''' loading and from merging. Returning the typed row here is the single point that makes
        ''' every row in Rows a FoDORDAVIOInstructionTrnHstRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoDORDAVIOInstructionTrnHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect. It must stay consistent with
        ''' NewRowFromBuilder, or the typed casts elsewhere in this class fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoDORDAVIOInstructionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so untyped RowChanged subscribers and the table's own bookkeeping
        ''' run before the typed event. The typed subscribers then receive the row already cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The compiler-provided ...Event backing field is Nothing when no handler is attached.
            ' This check skips building the event object in that case, and RaiseEvent alone would
            ' also do nothing.
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, base then typed event, but runs before the change is
        ''' applied. A handler that throws prevents the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' e.Row may already be detached or deleted here. The cast still works because only the
        ''' reference is converted and no column is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs for every delete path, including RemoveFoDORDAVIOInstructionTrnHstRow, before the
        ''' row's state changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so it leaves the table with
        ''' no pending Deleted row for a data adapter to send as a delete. Use row.Delete instead
        ''' when the removal must reach a database. Both paths raise the Deleting and Deleted events
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute pattern, so XML serialization calls it to learn
        ''' this table's type. It returns a complex type that stands for the whole DataSet schema
        ''' plus a diffgram, tagged with the table name, and it makes sure the DataSet schema is
        ''' present in xs. Calling it repeatedly with the same set finds the schema already there on
        ''' later calls and skips the add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies both the Namespace for the fixed attribute and
            ' the serializable schema. Its rows are never used.
            Dim ds As DsProGenFo = New DsProGenFo()
            ' The first wildcard admits any number of XSD elements, from 0 up to Decimal.MaxValue,
            ' which is how unbounded is expressed here. Lax processing validates them only where a
            ' matching schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one diffgram element: MinOccurs is 1 and
            ' MaxOccurs is left at its default of 1. It follows the XSD wildcard in the sequence,
            ' matching a schema-then-data layout.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes let a reader match the type back to this DataSet namespace
            ' and to this table by name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The base schema's TargetNamespace is the key used to look for an existing copy in
            ' xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas in the same target namespace are candidates. When none exists, control
            ' goes straight to the add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused as the reference for every candidate. Only s2
                    ' is rewritten on each pass.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps a longer earlier candidate from
                        ' leaving trailing bytes that would skew the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter. Candidates of a different
                        ' size go to the next schema without a byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per pass, and the loop stops at the
                            ' end of s1 or at the first pair that differs. With the 4-byte streams
                            ' 1,2,3,4 and 1,2,9,4, the third pass reads 3 against 9 and exits with
                            ' s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' without adding dsSchema to the set again. The Finally block still
                            ' closes both streams on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the matching return and the fall-through, and also if Write
                    ' throws, so neither memory stream is left open.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or when no candidate passed the
            ' comparison. Adding it lets the returned type's wildcard content be resolved against
            ' the DataSet schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOInstructionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
        
        ''' <summary>
        ''' The fields from here down hold this table's columns. The shown constructors that take a
        ''' DataTable or serialization info do not assign them, and each ...Column property returns
        ''' the field as it stands.
        ''' </summary>
        Private columnqInstructionID As Global.System.Data.DataColumn
        
        Private columnqRepresentativeID As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unit, Price and the DCI, FX and DIS fields are declared as plain DataColumn references.
        ''' Their types and rules are not fixed by these declarations.
        ''' </summary>
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDCI_CurrencyPair As Global.System.Data.DataColumn
        
        Private columnDCI_BaseCurrency As Global.System.Data.DataColumn
        
        Private columnDCI_AltCurrency As Global.System.Data.DataColumn
        
        Private columnDCI_Tenor As Global.System.Data.DataColumn
        
        Private columnDCI_SpotRate As Global.System.Data.DataColumn
        
        Private columnDCI_StrikeRate As Global.System.Data.DataColumn
        
        Private columnDCI_Yield As Global.System.Data.DataColumn
        
        Private columnFX_BuyCur As Global.System.Data.DataColumn
        
        Private columnFX_SellCur As Global.System.Data.DataColumn
        
        Private columnFX_BuyRetailAmt As Global.System.Data.DataColumn
        
        Private columnFX_SellRetailAmt As Global.System.Data.DataColumn
        
        Private columnFX_ExchgRateRetail As Global.System.Data.DataColumn
        
        Private columnFX_SettCurrency As Global.System.Data.DataColumn
        
        Private columnFX_CurrencyPair As Global.System.Data.DataColumn
        
        Private columnDIS_FundManager As Global.System.Data.DataColumn
        
        Private columnDIS_Market As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DIS_PriceLimit sits beside Price as its own column. Nothing in this class links the two
        ''' values.
        ''' </summary>
        Private columnDIS_PriceLimit As Global.System.Data.DataColumn
        
        Private columnPlacedVia As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnEmail_Status As Global.System.Data.DataColumn
        
        Private columnCreated_TimeStamp As Global.System.Data.DataColumn
        
        Private columnCreated_User As Global.System.Data.DataColumn
        
        Private columnCancelled_TimeStamp As Global.System.Data.DataColumn
        
        Private columnCancelled_User As Global.System.Data.DataColumn
        
        Private columnExecuted_TimeStamp As Global.System.Data.DataColumn
        
        Private columnExecuted_User As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The public constructor used for a stand-alone or designer-created table. It sets the
        ''' name first and then builds the columns inside an init block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDORDAVIOInstructionTrn"
            ' BeginInit and EndInit bracket InitClass, so the columns and constraints it creates
            ' are treated as one initialization and applied together when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name and table-level settings from an untyped table so this typed table can
        ''' take its place. It does not call InitClass, so it starts with no columns. The source
        ''' table must belong to a DataSet, because its DataSet's settings are read in each
        ''' comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where the source table overrides its DataSet. Otherwise
            ' this table keeps inheriting the value from whichever DataSet it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name. For example, en-US against en-US counts
            ' as equal and is not copied, while th-TH against en-US is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule as CaseSensitive and Locale. Prefix and
            ' MinimumCapacity on the next lines are copied unconditionally.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized on its own. The base constructor restores the schema
        ''' and rows from info, and InitClass is not run, so the columns come only from the
        ''' serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Called after the base has rebuilt the columns, so any lookup by name can find them.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the stored DataColumn rather than looking it up by name.
        ''' Callers can use it for Select filters, DataView sorting or rows' indexers without
        ''' repeating column names as strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInstructionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInstructionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRepresentativeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRepresentativeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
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
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        ''' <summary>
        ''' Price is exposed as a single column, unlike the history table, which keeps a max and a
        ''' min.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_CurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_CurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_BaseCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_BaseCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_AltCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_AltCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_TenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_Tenor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_SpotRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_SpotRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_StrikeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_StrikeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCI_YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCI_Yield
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_BuyCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_BuyCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SellCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SellCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_BuyRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_BuyRetailAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SellRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SellRetailAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_ExchgRateRetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_ExchgRateRetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SettCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FX_CurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_CurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_FundManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIS_FundManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_MarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIS_Market
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIS_PriceLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIS_PriceLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacedViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacedVia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Email_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Created_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Created_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelled_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelled_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuted_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuted_User
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which still counts rows marked Deleted until AcceptChanges removes
        ''' them. Browsable(False) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. An index outside 0 to
        ''' Count minus 1 throws from the Rows collection, and a deleted row is still returned at
        ''' its position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
            Get
                Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
