Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            
            ''' <summary>
            ''' The four typed events below are raised from the OnRow overrides. Each one fires
            ''' after the matching untyped DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanging As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers receive the table as sender and a new event object that wraps the typed row
            ''' and its DataRowAction, such as Add after Rows.Add or Change once an edit is applied.
            ''' They can read the row's fields through the typed class without casting.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' With no subscriber attached, the RaiseEvent in OnRowDeleting does nothing. The base
            ''' RowDeleting notification still runs either way.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Delete on a row that was added and never accepted detaches it instead of marking it
            ''' Deleted. Handlers should check RowState before assuming the row is still in Rows.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Each call returns a new row holding the columns' default values. The caller fills it
            ''' and then passes it to Rows.Add. If any column disallows DBNull, that column must be
            ''' set before the add, because Rows.Add checks the constraint at that point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow() As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
                ' NewRow builds the row through NewRowFromBuilder, which is why this cast holds.
                ' The row is detached and does not belong to the table until it is added to Rows.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a row object, both inside NewRow and
            ''' when it loads rows itself, so every row it creates is of this class. The builder
            ''' comes from the table, and callers cannot construct one themselves.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This must create this typed row class. The casts in
                ' NewpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow and in the OnRow
                ' overrides would throw InvalidCastException for any other row type.
                Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' With Just My Code enabled, the DebuggerNonUserCode attribute on this and the other
            ''' members makes the debugger step over them. Stepping therefore stops in the calling
            ''' code rather than in these accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' This has to name the same class that NewRowFromBuilder creates, since the base
                ' table uses it as the element type of its row arrays.
                Return GetType(pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            End Function
            
            ''' <summary>
            ''' The four On overrides bridge the untyped DataTable notifications to the typed events
            ''' declared above. Each one casts e.Row to the typed row, and the cast holds for the
            ''' reason given in NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first. Handlers on the plain
                ' DataTable event therefore always run before the typed one.
                MyBase.OnRowChanged(e)
                ' A new event object is built for every notification, even when nobody is
                ' subscribed. e.Action passes through unchanged, for example Commit after
                ' AcceptChanges.
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Changing is raised before the pending change is stored in the row. An exception
            ''' thrown by a handler propagates back to the code that started the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanging handlers run before the typed
                ' ones. Moving the RaiseEvent above this line would reverse that order.
                MyBase.OnRowChanging(e)
                ' The Action tells typed handlers which change is pending, for instance Add just
                ' before Rows.Add inserts the row.
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleted is reported after the row has been marked or detached. The typed handler
            ''' gets the same row object that the untyped handlers saw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first lets the untyped RowDeleted handlers finish before the
                ' typed event below is raised.
                MyBase.OnRowDeleted(e)
                ' The row is already deleted at this point. Reading its current values in a
                ' handler throws DeletedRowInaccessibleException.
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' This runs when Delete is called on a row of this table, before the row's state
            ''' changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Untyped RowDeleting handlers run inside this base call, ahead of the typed
                ' event.
                MyBase.OnRowDeleting(e)
                ' This is raised before the deletion takes place, so handlers still see the row
                ' with its values intact.
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row must be in this table's Rows, otherwise Rows.Remove throws. After removal
            ''' the row is detached and can be added to a table again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
                ' Remove drops the row outright. Unlike Delete, it leaves no pending deletion for
                ' a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The method is Shared, so it needs no table instance. Besides returning the complex
            ''' type, it may add the dataset schema to xs, which means the caller's set is changed
            ''' as a side effect. Passing Nothing for xs throws at the first use of xs, after the
            ''' helper DsProGenBo has already been created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type that stands for this table when it is exposed through
                ' web-service or XML serialization. The type carries no column definitions. Its
                ' content is an optional inline schema followed by a diffgram, and two fixed
                ' attributes name the dataset namespace and this table type.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                ' The sequence fixes the element order that instances must follow. The wildcard
                ' added first has to precede the one added second.
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema, so the result does not depend on any data the caller holds.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard covers the optional inline schema that can come before the
                ' data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' Only elements in the XML Schema namespace match this wildcard, so nothing from
                ' the diffgram namespace can fill this slot.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero or more elements from the XML Schema namespace may come first, so payloads
                ' with or without an inline schema both fit this type.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses maxOccurs unbounded,
                ' so there is no upper limit on the number of schema elements here.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a schema for them is known,
                ' and lets them through otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                ' The order of the Items.Add calls is the order the sequence enforces. Adding the
                ' diffgram wildcard first would reverse the required layout.
                sequence.Items.Add(any1)
                ' The second wildcard covers the diffgram that holds the table's data.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The diffgram namespace carries the rows together with their row states and
                ' original values.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element must follow the optional schema. MaxOccurs is left
                ' at its default of one.
                any2.MinOccurs = New Decimal(1)
                ' The diffgram part is validated in the same lax way as the schema part.
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes are attached to the complex type itself, not to the sequence.
                ' They therefore belong to the wrapping element, not to the schema or diffgram
                ' children.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' With FixedValue set, any instance that carries this attribute must carry exactly
                ' this value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value is the table class name written as a literal string. If the
                ' class is renamed, this string stays unchanged and the schema keeps advertising
                ' the old name.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable"
                type.Attributes.Add(attribute2)
                ' The returned type is complete from this point. The work below only decides
                ' whether xs gains the dataset schema, and both exits return this same object.
                type.Particle = sequence
                ' The dataset schema is registered in the set at most once per matching copy. A
                ' stored schema that compares equal is reused instead of adding another.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is only needed when the set already holds some schema for
                ' this target namespace. Otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams exist only in this branch, and the Finally block below closes
                    ' them.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        ' The variable is declared once outside the loop and reassigned for each
                        ' candidate schema.
                        Dim schema As XmlSchema = Nothing
                        ' s1 holds the serialized dataset schema, written once. s2 is refilled for
                        ' each candidate in the set.
                        dsSchema.Write(s1)
                        ' Schemas with a namespace argument returns the schemas in the set that
                        ' have that target namespace. The set is not modified while the loop runs,
                        ' which keeps this enumerator valid; the Add comes only after the loop.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' If the enumeration ends without an early return, control passes through
                        ' Finally and on to the Add below.
                        Do While schemas.MoveNext
                            ' The enumerator yields Object, so each item is cast to XmlSchema
                            ' before it is written.
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write keeps leftover bytes from a longer
                            ' earlier candidate out of the comparison.
                            s2.SetLength(0)
                            ' The candidate is written the same way dsSchema was written to s1, so
                            ' the two outputs can be compared byte for byte.
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, because the reads below
                                ' start from the current position.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream in step. It stops at
                                ' the first pair that differs or when s1 is used up. The loop body
                                ' is empty because the reads in the condition do all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Example: with two identical 4-byte streams the loop reads four
                                ' pairs and leaves s1.Position at 4, which equals s1.Length, so
                                ' the method returns here. If the first bytes differ, the loop
                                ' stops with s1.Position at 1 and the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves the schema set unchanged, so the same
                                    ' schema is not registered twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This block runs on the early return as well as on exceptions, so both
                        ' memory streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set, or when no stored schema for
                ' it passed the comparison.
                xs.Add(dsSchema)
                ' This return follows the Add, so on this path xs holds the dataset schema's
                ' target namespace when the method returns.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Each field holds one column of this table and is handed out unchanged by the
            ''' matching Column property below. Code that indexes rows with these objects avoids
            ''' looking columns up by name string.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' Like every column field here, this starts as Nothing and keeps that value until
            ''' something assigns it. The matching property returns whatever the field holds at that
            ''' moment.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' This is a separate field from columnqStockCode with its own property. Code that
            ''' indexes rows must pick the one it means.
            ''' </summary>
            Private columnqStockCode1 As DataColumn
            
            Private columnqEqtLink As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnqCshLink As DataColumn
            
            Private columnqDerLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnComplianceAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            ''' <summary>
            ''' This is kept apart from columnqProductType, and it has its own accessor as well.
            ''' </summary>
            Private columnqProductType1 As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnqIntSector1 As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            ''' <summary>
            ''' This is a separate field from columnKeyInDate. The same pairing holds for
            ''' columnKeyInBy1 with columnKeyInBy.
            ''' </summary>
            Private columnKeyInDate1 As DataColumn
            
            Private columnKeyInBy1 As DataColumn
            
            Private columnRebatableFlag As DataColumn
            
            Private columnRebateFeeRate As DataColumn
            
            Private columnIDSource As DataColumn
            
            Private columnqEqtLink1 As DataColumn
            
            Private columnPaidUpCapital As DataColumn
            
            Private columnUnitTrust As DataColumn
            
            Private columnqStockType As DataColumn
            
            Private columnBoard1 As DataColumn
            
            Private columnTranCall As DataColumn
            
            Private columnExchange As DataColumn
            
            Private columnOtherCode1 As DataColumn
            
            Private columnOtherCode2 As DataColumn
            
            Private columnForeignStock As DataColumn
            
            Private columnExercisePrice As DataColumn
            
            Private columnExerciseDate As DataColumn
            
            Private columnParVal As DataColumn
            
            Private columnMaturityDate1 As DataColumn
            
            Private columnEqtCustAddDesc As DataColumn
            
            ''' <summary>
            ''' These four events belong to this table alone and are independent of the same-named
            ''' events on the detail table above. Subscribing here brings no notifications from that
            ''' table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The public constructor builds a standalone table with its fixed table name. Its
            ''' columns are set up by the calls below, not copied from anywhere.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor leaves the table empty, with no columns or rows.
                MyBase.New
                ' The name is the key by which the table is looked up in its DataSet's Tables
                ' collection. It is also the element name used when the table is written as XML.
                Me.TableName = "pvLorvoVexPositionMstHstGetEqtHoldingSelect"
                ' Column setup sits between BeginInit and EndInit, so the table finishes
                ' initialization only after InitClass has run in full.
                Me.BeginInit
                ' InitClass runs while the table is in its initialization state, between BeginInit
                ' and EndInit.
                Me.InitClass
                ' EndInit closes the initialization state that BeginInit opened, after InitClass
                ' has finished.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Settings are copied from a table that must belong to a DataSet, because
            ''' table.DataSet is read without a check. A table with no DataSet, or a Nothing
            ''' argument, throws a NullReferenceException. This constructor copies no columns and no
            ''' rows itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The table name is taken unchanged from the source table, so the copy can be
                ' looked up by the same name.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet. When they match, this table is left to inherit them from
                ' the DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' This is copied only when the source's setting differs from its DataSet's.
                    ' For example, a case-sensitive table in a case-insensitive DataSet keeps True
                    ' here.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their name string, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' As with case sensitivity and locale, the namespace is copied only when it
                    ' differs from the DataSet's.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix is copied unconditionally, unlike the three settings above.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only presizes row storage. It does not limit how many rows the
                ' table can hold.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is read back. The base constructor restores the schema
            ''' and rows from info before anything in this class runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table from serialized data first. InitVars
                ' then runs against the restored columns.
                MyBase.New(info, context)
                ' InitVars runs only after the base constructor has finished restoring the table.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' This returns the stored field without any lookup, so it is cheap to call
                    ' inside row loops.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The returned column can index any row of this table, as in
            ''' row(table.HistoryDateColumn). Using it on a row of another table throws
            ''' ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' This returns the live column object, not a copy. Changing settings such as
            ''' DefaultValue or AllowDBNull through it changes this table's schema for every caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' While the field is still Nothing, this property returns Nothing, and indexing a row
            ''' with that value throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing rows through accessors like this avoids a column name string, so a misspelt
            ''' column name becomes a compile error instead of a run-time one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Each call returns the same object. Comparing it with Is against e.Column in a
            ''' ColumnChanged handler tells whether this column changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' Select filters and DataView sort strings need the column's ColumnName, which can
            ''' differ from this property's name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' In an IsNull check, passing this column object avoids the name lookup that a string
            ''' argument would need.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' The object returned here has this table as its Table, which is how the row indexer
            ''' decides whether the column belongs to the row.
            ''' </summary>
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
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' A caller can read the column's DataType from the object returned here before
            ''' converting a row value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' The property has no setter, so the table keeps this column reference; callers can
            ''' only change the column's settings, not replace it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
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
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Handing this object to DataView.ToTable or a column list keeps the same column
            ''' identity, which a name copied from elsewhere might not match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' When this is used as a key in a dictionary of per-column values, the same instance
            ''' comes back on every call, so lookups stay consistent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' During a ColumnChanging event, e.Column can be compared with this object to validate
            ''' proposed values for this column alone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    ' This is the last accessor in this part of the class, and it follows the same
                    ' rule as the others: it returns the stored field with no lookup.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
