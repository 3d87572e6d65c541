' Defines two typed tables nested in the DsProEqtBo DataSet. The first is a declaration table
' whose InitClass builds a fixed set of typed columns. Nearly every column is non-nullable, and
' qEvtDeclareID is the primary key. Its rows are built through NewRowFromBuilder, so each row is
' the typed row class. The OnRow* overrides pass base change notifications on to typed events.
' GetTypedTableSchema supplies the serialization schema and adds the DataSet schema to the
' caller's set unless a byte-identical copy is already there. The second table holds per-event
' split data, constructs itself through InitClass or deserialization, and exposes column and row
' accessors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_UnitPricing
    
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class BoEqtEvtDeclareTrnDataTable
        Inherits TypedTableBase(Of BoEqtEvtDeclareTrnRow)
        
        ''' <summary>
        ''' Holds the key column: InitClass makes it the primary key, unique, non-null and at most
        ''' 20 characters, so a row can be found by this ID alone.
        ''' </summary>
        Private columnqEvtDeclareID As DataColumn
        
        ''' <summary>
        ''' Each columnX field below keeps the DataColumn that InitClass creates under the matching
        ''' name, and the typed row reads and writes values through these references.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        ''' <summary>
        ''' Typed as Short, like RatioType, RoundOption and RoundDecPoint, so callers must pass
        ''' values that fit in 16 bits.
        ''' </summary>
        Private columnqTranMethod As DataColumn
        
        ''' <summary>
        ''' DeclareDate, ExecuteDate, MaturityDate, KeyInDate and SettleDate are all non-null Date
        ''' columns, so every row needs a real date in each of them before it is added.
        ''' </summary>
        Private columnDeclareDate As DataColumn
        
        Private columnExecuteDate As DataColumn
        
        Private columnRatioType As DataColumn
        
        ''' <summary>
        ''' The unit columns and Ratio are Decimal, while ExercisePrice and the rate columns are
        ''' Double, so arithmetic that combines the two groups involves a numeric conversion.
        ''' </summary>
        Private columnOldUnit1 As DataColumn
        
        Private columnOldUnit2 As DataColumn
        
        Private columnNewBonusUnit As DataColumn
        
        Private columnNewTotalUnit As DataColumn
        
        Private columnRightsCode As DataColumn
        
        Private columnRightsName As DataColumn
        
        Private columnRightsDesc As DataColumn
        
        ''' <summary>
        ''' Stored as Double, unlike the Decimal unit and ratio columns beside it.
        ''' </summary>
        Private columnExercisePrice As DataColumn
        
        Private columnRatio As DataColumn
        
        Private columnDivRate As DataColumn
        
        Private columnTEDivRate As DataColumn
        
        Private columnOthDivFeeRate As DataColumn
        
        Private columnTaxRate As DataColumn
        
        Private columnCustodianFeeCC As DataColumn
        
        Private columnCustodianCode As DataColumn
        
        ''' <summary>
        ''' InitClass gives this column a MaxLength of Integer.MaxValue, so in practice its length
        ''' is unbounded, the same as ErrDesc.
        ''' </summary>
        Private columnRemarks As DataColumn
        
        ''' <summary>
        ''' Limited to one character by InitClass.
        ''' </summary>
        Private columnUploaded As DataColumn
        
        Private columnRoundOption As DataColumn
        
        Private columnRoundDecPoint As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        ''' <summary>
        ''' Non-null even though it carries error text, so a row without an error still needs a
        ''' non-null string here.
        ''' </summary>
        Private columnErrDesc As DataColumn
        
        ''' <summary>
        ''' TBasis and CloseCycle are the only Integer columns in this table.
        ''' </summary>
        Private columnTBasis As DataColumn
        
        Private columnCloseCycle As DataColumn
        
        Private columnReinvestmentPrice As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnSettleDate As DataColumn
        
        ''' <summary>
        ''' Limited to three characters and non-null.
        ''' </summary>
        Private columnSettleCurr As DataColumn
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base handling, with the typed row and the
        ''' DataRowAction so handlers can skip the cast.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoEqtEvtDeclareTrnRowChanging As BoEqtEvtDeclareTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged once the base table has applied the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoEqtEvtDeclareTrnRowChanged As BoEqtEvtDeclareTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before the row enters the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoEqtEvtDeclareTrnRowDeleting As BoEqtEvtDeclareTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is marked Deleted, so handlers can read its values
        ''' only through DataRowVersion.Original.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoEqtEvtDeclareTrnRowDeleted As BoEqtEvtDeclareTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Builds the schema in two passes: first every DataColumn is created and added to Columns,
        ''' then the constraints and limits are applied. The order matters because the
        ''' UniqueConstraint and the AllowDBNull and MaxLength settings all refer to column objects
        ''' that must already belong to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no expression and mapped as an XML element, so it
            ' serializes as a child element of the row rather than as an attribute.
            Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEvtDeclareID)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnDeclareDate = New DataColumn("DeclareDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnExecuteDate = New DataColumn("ExecuteDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDate)
            Me.columnRatioType = New DataColumn("RatioType", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatioType)
            Me.columnOldUnit1 = New DataColumn("OldUnit1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldUnit1)
            Me.columnOldUnit2 = New DataColumn("OldUnit2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldUnit2)
            Me.columnNewBonusUnit = New DataColumn("NewBonusUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewBonusUnit)
            Me.columnNewTotalUnit = New DataColumn("NewTotalUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewTotalUnit)
            Me.columnRightsCode = New DataColumn("RightsCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightsCode)
            Me.columnRightsName = New DataColumn("RightsName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightsName)
            Me.columnRightsDesc = New DataColumn("RightsDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightsDesc)
            Me.columnExercisePrice = New DataColumn("ExercisePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnRatio = New DataColumn("Ratio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnDivRate = New DataColumn("DivRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivRate)
            Me.columnTEDivRate = New DataColumn("TEDivRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEDivRate)
            Me.columnOthDivFeeRate = New DataColumn("OthDivFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDivFeeRate)
            Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeCC)
            Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnRoundOption = New DataColumn("RoundOption", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New DataColumn("RoundDecPoint", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnErrDesc = New DataColumn("ErrDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnTBasis = New DataColumn("TBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBasis)
            Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            Me.columnReinvestmentPrice = New DataColumn("ReinvestmentPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestmentPrice)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleCurr = New DataColumn("SettleCurr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurr)
            ' The True argument makes this constraint the table's primary key, which is what lets
            ' Rows.Find look up a row by qEvtDeclareID.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEvtDeclareID}, true))
            Me.columnqEvtDeclareID.AllowDBNull = false
            ' Matches the constraint above: adding a second row with an ID that already exists
            ' raises a ConstraintException while EnforceConstraints is on.
            Me.columnqEvtDeclareID.Unique = true
            ' MaxLength applies to string columns: assigning a 21-character ID raises an
            ' ArgumentException instead of truncating the value.
            Me.columnqEvtDeclareID.MaxLength = 20
            ' A new row starts with DBNull in every column, so a row added without setting each
            ' non-null column below fails with a NoNullAllowedException.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            ' Only three characters fit here, so a four-character product type is rejected when it
            ' is assigned.
            Me.columnqProductType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnDeclareDate.AllowDBNull = false
            Me.columnExecuteDate.AllowDBNull = false
            Me.columnRatioType.AllowDBNull = false
            Me.columnOldUnit1.AllowDBNull = false
            Me.columnOldUnit2.AllowDBNull = false
            Me.columnNewBonusUnit.AllowDBNull = false
            Me.columnNewTotalUnit.AllowDBNull = false
            Me.columnRightsCode.AllowDBNull = false
            Me.columnRightsCode.MaxLength = 50
            Me.columnRightsName.AllowDBNull = false
            Me.columnRightsName.MaxLength = 50
            Me.columnRightsDesc.AllowDBNull = false
            Me.columnRightsDesc.MaxLength = 50
            Me.columnExercisePrice.AllowDBNull = false
            Me.columnRatio.AllowDBNull = false
            Me.columnDivRate.AllowDBNull = false
            Me.columnTEDivRate.AllowDBNull = false
            Me.columnOthDivFeeRate.AllowDBNull = false
            Me.columnTaxRate.AllowDBNull = false
            Me.columnCustodianFeeCC.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, which removes any practical length limit on remarks.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnUploaded.AllowDBNull = false
            ' One character only, so assigning a two-character string raises an ArgumentException.
            Me.columnUploaded.MaxLength = 1
            Me.columnRoundOption.AllowDBNull = false
            Me.columnRoundDecPoint.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnTBasis.AllowDBNull = false
            Me.columnCloseCycle.AllowDBNull = false
            Me.columnReinvestmentPrice.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettleCurr.AllowDBNull = false
            ' Three characters at most, the same as qProductType.
            Me.columnSettleCurr.MaxLength = 3
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoEqtEvtDeclareTrnRow() As BoEqtEvtDeclareTrnRow
            ' NewRow routes through NewRowFromBuilder, so the cast always succeeds; the row stays
            ' detached until it is added to Rows.
            Return CType(Me.NewRow,BoEqtEvtDeclareTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base table for every row it creates, including rows produced while
            ' loading, so all rows in this table are of the typed class.
            Return New BoEqtEvtDeclareTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base table uses this type when it allocates arrays of rows.
            Return GetType(BoEqtEvtDeclareTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base runs first, so plain RowChanged subscribers are notified before the typed
            ' event.
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate, so no event-args object is allocated when
            ' nobody is listening.
            If (Not (Me.BoEqtEvtDeclareTrnRowChangedEvent) Is Nothing) Then
                ' e.Action tells handlers whether this was an add, a change, a commit, a rollback
                ' or another action.
                RaiseEvent BoEqtEvtDeclareTrnRowChanged(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown by a Changing handler propagates out of the edit, so the pending
            ' change is not applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoEqtEvtDeclareTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoEqtEvtDeclareTrnRowChanging(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, and reading its Current values raises
            ' DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoEqtEvtDeclareTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoEqtEvtDeclareTrnRowDeleted(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before the row is marked deleted, so handlers can still read its current values
            ' here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoEqtEvtDeclareTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoEqtEvtDeclareTrnRowDeleting(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoEqtEvtDeclareTrnRow(ByVal row As BoEqtEvtDeclareTrnRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no deletion is left pending for an adapter Update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer calls this through XmlSchemaProviderAttribute to describe the table's XML
        ''' form. It returns a complex type and makes sure the DataSet schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' A fresh DsProEqtBo is created only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            ' Allows any number of elements from the XML Schema namespace, processed laxly, so an
            ' inline schema can appear before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            ' Requires exactly one element from the DiffGram namespace, because MaxOccurs keeps
            ' its default of 1; the table's rows travel in that block.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed namespace attribute, together with tableTypeName below, tells a reader which
            ' DataSet namespace and typed table the content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoEqtEvtDeclareTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds a schema for this target namespace, the code compares bytes
            ' first so that it does not add a duplicate copy of the same schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once; each candidate schema is then
                    ' rewritten into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate, so bytes left from the previous schema
                        ' cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap precondition: a 480-byte schema is never
                        ' compared byte by byte against a 500-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Example: with two 500-byte schemas that match throughout, the
                            ' position reaches 500 and the type is returned without adding
                            ' anything. A mismatch at byte 40 leaves the position at 41, and the
                            ' loop moves on to the next candidate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, including when the Return inside the
                    ' loop exits early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or no candidate matched byte for
            ' byte; the DataSet schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetCorpEvtSplitDataDataTable
        Inherits TypedTableBase(Of spGetCorpEvtSplitDataRow)
        
        ''' <summary>
        ''' The accessor properties below return these fields as they stand, so they are Nothing
        ''' until a constructor has run InitClass or InitVars.
        ''' </summary>
        Private columnEventID As DataColumn
        
        Private columnSplitType As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnUFV As DataColumn
        
        ''' <summary>
        ''' The SC and FC prefixes form parallel column families: TaxDiv, TEDiv, TaxAmt, OthCharges
        ''' and IncPur exist in both, and the SC group also has GrossProceed and NetProceed.
        ''' </summary>
        Private columnSCGrossProceed As DataColumn
        
        Private columnSCNetProceed As DataColumn
        
        Private columnSCTaxDiv As DataColumn
        
        Private columnSCTEDiv As DataColumn
        
        Private columnSCTaxAmt As DataColumn
        
        Private columnSCOthCharges As DataColumn
        
        Private columnSCIncPur As DataColumn
        
        ''' <summary>
        ''' The only exchange-rate column, sitting between the SC and FC column groups.
        ''' </summary>
        Private columnExchgRateSF As DataColumn
        
        Private columnFCTaxDiv As DataColumn
        
        Private columnFCTEDiv As DataColumn
        
        Private columnFCTaxAmt As DataColumn
        
        Private columnFCOthCharges As DataColumn
        
        Private columnFCIncPur As DataColumn
        
        Private columnRemarks As DataColumn
        
        ''' <summary>
        ''' CostSC and CostFC follow the same SC and FC pairing as the columns above.
        ''' </summary>
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnContractNote As DataColumn
        
        ''' <summary>
        ''' TradeDate, AccDate and PayDate are the three date fields of the split record.
        ''' </summary>
        Private columnTradeDate As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnStockName As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns are built. BeginInit and EndInit wrap
            ' InitClass so that constraint setup is finished together at EndInit.
            MyBase.New
            Me.TableName = "spGetCorpEvtSplitData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings, not columns or rows, from an existing table.
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet directly, so the source table must already belong to a DataSet,
            ' or a NullReferenceException follows.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Each setting is copied only when it differs from the DataSet's value, so
                ' inherited values keep following whichever DataSet this table joins.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, for example en-US against en-GB.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' Deserialization constructor: the base restores the table's contents from info, and
            ' then InitVars is called to set the column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column accessors let callers reach a column without repeating its string name, for
        ''' example when building a sort or filter or reading a row by column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EventIDColumn() As DataColumn
            Get
                Return Me.columnEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SplitTypeColumn() As DataColumn
            Get
                Return Me.columnSplitType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UFVColumn() As DataColumn
            Get
                Return Me.columnUFV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCTaxDivColumn() As DataColumn
            Get
                Return Me.columnSCTaxDiv
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCTEDivColumn() As DataColumn
            Get
                Return Me.columnSCTEDiv
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCTaxAmtColumn() As DataColumn
            Get
                Return Me.columnSCTaxAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCOthChargesColumn() As DataColumn
            Get
                Return Me.columnSCOthCharges
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SCIncPurColumn() As DataColumn
            Get
                Return Me.columnSCIncPur
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCTaxDivColumn() As DataColumn
            Get
                Return Me.columnFCTaxDiv
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCTEDivColumn() As DataColumn
            Get
                Return Me.columnFCTEDiv
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCTaxAmtColumn() As DataColumn
            Get
                Return Me.columnFCTaxAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCOthChargesColumn() As DataColumn
            Get
                Return Me.columnFCOthCharges
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FCIncPurColumn() As DataColumn
            Get
                Return Me.columnFCIncPur
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in the Deleted state until AcceptChanges removes them,
                ' so it can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetCorpEvtSplitDataRow
            Get
                ' The index is zero-based; an index equal to Count or higher raises an
                ' IndexOutOfRangeException from the row collection.
                Return CType(Me.Rows(index),spGetCorpEvtSplitDataRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
