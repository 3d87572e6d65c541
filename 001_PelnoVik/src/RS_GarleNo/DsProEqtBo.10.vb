' Defines the column layout, row handling and XML schema hook of one typed table inside the
' DsProEqtBo DataSet, plus the fields, constructors and typed accessors of a second table,
' spGetCorpEvtSplitDataDataTable. For the first table, InitClass builds and registers every
' column, then adds the key constraint and the per-column rules. Row creation goes through
' NewRowFromBuilder, so later casts to the typed row succeed. Each base row event is handled by
' the base first and then re-raised as a typed event. GetTypedTableSchema describes the table to
' XML serialization and adds the DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class BoEqtEvtDeclareTrnDataTable
            Inherits TypedTableBase(Of BoEqtEvtDeclareTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base table has notified its own RowChanging
            ''' subscribers; the change is not yet applied, and an exception thrown by a handler
            ''' propagates and stops the add or edit.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowChanging As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the base has finished its RowChanged notification, so
            ''' handlers see the row with the new values already in place; e.Action tells whether
            ''' the row was added, changed, committed or rolled back.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowChanged As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row's current values can still be read, which
            ''' makes it the last point at which a handler can inspect what is about to be deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowDeleting As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the delete; reading the current values of the row at
            ''' this point throws, so handlers that need the old data must take it in the Deleting
            ''' event or use the original row version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowDeleted As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Builds the 36 columns in a fixed order, which fixes their ordinals: qEvtDeclareID is
            ''' ordinal 0 and SettleCurr is ordinal 35, so code that indexes columns by position
            ''' depends on this sequence. Constraints and limits are applied only after every column
            ''' exists. Every column is set to AllowDBNull = false, and no DefaultValue is assigned,
            ''' so a new row must have every column filled before Rows.Add, or the add throws
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each DataColumn is created with no expression (Nothing) and MappingType.Element,
                ' so it is written as a child element, not an attribute, when the table is
                ' serialized to XML.
                Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                ' qTranMethod, RatioType, RoundOption and RoundDecPoint are Short, so assigning a
                ' value outside -32768 to 32767 fails on conversion rather than being truncated.
                Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                ' DeclareDate, ExecuteDate, MaturityDate, KeyInDate and SettleDate are all
                ' non-nullable Date columns, so a row cannot leave any of these dates blank; a
                ' caller with no real date must still supply some value.
                Me.columnDeclareDate = New DataColumn("DeclareDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDeclareDate)
                Me.columnExecuteDate = New DataColumn("ExecuteDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuteDate)
                Me.columnRatioType = New DataColumn("RatioType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatioType)
                ' Unit quantities are stored as Decimal, so values such as 1 old unit to 0.5 new
                ' unit keep exact decimal fractions with no binary rounding.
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
                ' ExercisePrice and the rate columns below (DivRate, TEDivRate, OthDivFeeRate,
                ' TaxRate) are Double, while Ratio, CustodianFeeCC and ReinvestmentPrice are
                ' Decimal, so arithmetic that mixes the two groups converts between binary
                ' floating point and Decimal; under Option Strict Off that conversion happens
                ' implicitly.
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
                ' TBasis and CloseCycle are Integer, unlike the Short code columns above, so they
                ' accept the full 32-bit range.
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
                ' The last argument, true, marks Constraint1 as the primary key, so qEvtDeclareID
                ' becomes the table's PrimaryKey and rows can be looked up with Rows.Find; adding
                ' a second row with an ID already present throws ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEvtDeclareID}, true))
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.Unique = true
                ' MaxLength limits are checked when a value is assigned: a 21-character
                ' qEvtDeclareID is rejected with an ArgumentException at assignment, not at
                ' Rows.Add.
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' qProductType accepts at most 3 characters and qTrnCode (below) at most 2, so a
                ' longer code is rejected on assignment; shorter codes are stored as given, with
                ' no padding.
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
                ' Int32.MaxValue as MaxLength leaves Remarks effectively unbounded; ErrDesc below
                ' uses the same setting.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnUploaded.AllowDBNull = false
                ' Uploaded is a String column that holds at most one character, so it is a
                ' single-character flag rather than a Boolean; any longer value is rejected on
                ' assignment.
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
                ' SettleCurr is limited to 3 characters, the same width as qProductType.
                Me.columnSettleCurr.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has this table's schema but is not yet in Rows.
            ''' The caller fills every column, since none allow nulls, and then adds it with
            ''' Rows.Add; until then no constraint or event applies to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoEqtEvtDeclareTrnRow() As BoEqtEvtDeclareTrnRow
                ' The cast cannot fail, because NewRow builds the row through the
                ' NewRowFromBuilder override below.
                Return CType(Me.NewRow,BoEqtEvtDeclareTrnRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this override for every row it creates, whether through
            ''' NewRow, loading, filling or merging, so every row held by this table is a
            ''' BoEqtEvtDeclareTrnRow and the CType casts in the event handlers and the indexer do
            ''' not throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BoEqtEvtDeclareTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it allocates row
            ''' arrays, so those arrays hold BoEqtEvtDeclareTrnRow elements and not plain DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoEqtEvtDeclareTrnRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so subscribers to the untyped RowChanged event are
            ''' notified before subscribers to the typed BoEqtEvtDeclareTrnRowChanged event;
            ''' swapping the two lines would reverse that order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Row is wrapped together with e.Action in a typed event argument, so handlers
                ' get the row without casting it themselves.
                RaiseEvent BoEqtEvtDeclareTrnRowChanged(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same ordering as OnRowChanged: base RowChanging handlers run first, and if one of
            ''' them throws, the typed event is never raised and the pending change is abandoned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BoEqtEvtDeclareTrnRowChanging(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base Deleted notification as the typed event. The row passed on is
            ''' already in the Deleted state, so only its original version can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BoEqtEvtDeclareTrnRowDeleted(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base Deleting notification before the delete is applied. A handler that
            ''' throws here stops the deletion, and the row stays in its previous state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BoEqtEvtDeclareTrnRowDeleting(Me, New BoEqtEvtDeclareTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change immediately, so the Deleting and
            ''' Deleted events fire but no pending deletion is left in the table; a data adapter
            ''' will not send a DELETE for it. To have the deletion saved to a database, call Delete
            ''' on the row instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtEvtDeclareTrnRow(ByVal row As BoEqtEvtDeclareTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for this table: builds a complex type that
            ''' describes the table as any number of XML Schema elements followed by one diffgram
            ''' element, and tags it with fixed namespace and tableTypeName attributes. As a side
            ''' effect it makes sure the DataSet's own schema is present in xs, adding it at most
            ''' once when an identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema; none of its data is used.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes elements from the diffgram namespace; with MinOccurs 1
                ' and the default MaxOccurs of 1, exactly one diffgram element must follow.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates wildcard content only when a matching schema is
                ' available and otherwise accepts it unchecked.
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader of the schema tell which DataSet
                ' namespace and which table type the complex type stands for.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtEvtDeclareTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that may already be present in xs under the same target
                ' namespace, which is why the check below compares whole serialized schemas and
                ' not just namespaces.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs holds no schema for this target namespace, the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized only once, into s1, and each existing
                        ' schema is compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so each existing schema is written from a
                            ' clean stream; without it, bytes left from the previous schema would
                            ' corrupt the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a schema out without reading any bytes; only
                            ' same-length schemas go on to the byte-by-byte check.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte. Example: two 500-byte schemas that differ
                                ' at byte 121 stop with s1.Position at 121, because ReadByte has
                                ' already advanced past the mismatch, so the test below fails and
                                ' the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present; the method returns without adding a
                                ' duplicate, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit, including the early Return and any
                        ' exception thrown while writing a schema, so both memory streams are
                        ' always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte; in the second case xs ends up holding more than one schema with the same
                ' target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetCorpEvtSplitDataDataTable
            Inherits TypedTableBase(Of spGetCorpEvtSplitDataRow)
            
            ''' <summary>
            ''' Backing fields for the Column properties below. Each property returns its field
            ''' unchanged, so a field that was never assigned makes the matching property return
            ''' Nothing.
            ''' </summary>
            Private columnEventID As DataColumn
            
            Private columnSplitType As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnUFV As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnSCTaxDiv As DataColumn
            
            Private columnSCTEDiv As DataColumn
            
            Private columnSCTaxAmt As DataColumn
            
            Private columnSCOthCharges As DataColumn
            
            Private columnSCIncPur As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnFCTaxDiv As DataColumn
            
            Private columnFCTEDiv As DataColumn
            
            Private columnFCTaxAmt As DataColumn
            
            Private columnFCOthCharges As DataColumn
            
            Private columnFCIncPur As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnContractNote As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnStockName As DataColumn
            
            ''' <summary>
            ''' Sets TableName before anything else and calls InitClass between BeginInit and
            ''' EndInit, so the table is in its initialization phase while its columns and
            ''' constraints are set up, and EndInit completes that setup before the constructor
            ''' returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetCorpEvtSplitData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows, and it does not call InitClass. table.DataSet is read unguarded, so the source
            ''' table must belong to a DataSet, or a NullReferenceException is thrown.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is set only when the source table differs from its DataSet.
                ' Otherwise the property stays unset, so this table follows whatever DataSet it is
                ' later added to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two separate CultureInfo
                ' objects for the same culture count as equal and the locale is not overridden.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same pattern: it is copied only when the source table
                ' overrides its DataSet's namespace. Prefix and MinimumCapacity, below, are copied
                ' every time.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from the serialization data, and InitVars is
            ''' then called instead of InitClass, so this path builds no columns of its own on top
            ''' of the restored ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties return DataColumn objects, which can be used in place of
            ''' string column names for indexing rows, building Select filters or setting
            ''' constraints, so a mistyped name is caught at compile time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EventIDColumn() As DataColumn
                Get
                    Return Me.columnEventID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SplitTypeColumn() As DataColumn
                Get
                    Return Me.columnSplitType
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
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UFVColumn() As DataColumn
                Get
                    Return Me.columnUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCTaxDivColumn() As DataColumn
                Get
                    Return Me.columnSCTaxDiv
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCTEDivColumn() As DataColumn
                Get
                    Return Me.columnSCTEDiv
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCTaxAmtColumn() As DataColumn
                Get
                    Return Me.columnSCTaxAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCOthChargesColumn() As DataColumn
                Get
                    Return Me.columnSCOthCharges
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCIncPurColumn() As DataColumn
                Get
                    Return Me.columnSCIncPur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCTaxDivColumn() As DataColumn
                Get
                    Return Me.columnFCTaxDiv
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCTEDivColumn() As DataColumn
                Get
                    Return Me.columnFCTEDiv
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCTaxAmtColumn() As DataColumn
                Get
                    Return Me.columnFCTaxAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCOthChargesColumn() As DataColumn
                Get
                    Return Me.columnFCOthCharges
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCIncPurColumn() As DataColumn
                Get
                    Return Me.columnFCIncPur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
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
            Public ReadOnly Property ContractNoteColumn() As DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, so rows that are deleted but not yet accepted are still counted.
            ''' Browsable(false) hides the property from design-time property grids.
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
            ''' Index is zero-based into Rows; an index equal to Count or greater throws
            ''' IndexOutOfRangeException. A row returned here may be in the Deleted state, and
            ''' reading its current values then throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetCorpEvtSplitDataRow
                Get
                    Return CType(Me.Rows(index),spGetCorpEvtSplitDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base table's row events. Each handler receives the row as
            ''' spGetCorpEvtSplitDataRow together with the DataRowAction, so subscribers need no
            ''' cast.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetCorpEvtSplitDataRowChanging As spGetCorpEvtSplitDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetCorpEvtSplitDataRowChanged As spGetCorpEvtSplitDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetCorpEvtSplitDataRowDeleting As spGetCorpEvtSplitDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetCorpEvtSplitDataRowDeleted As spGetCorpEvtSplitDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
