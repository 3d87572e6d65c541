' Defines part of the typed DataSet DsProGenBo across partial class declarations: row creation,
' typed change events, row removal and the XML schema provider for
' pvLorvoVexPositionTrnGetTrnMstExtDataTable, and the column fields, constructors and column
' accessors for pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable. Rows enter the first table
' through NewRow, which routes to NewRowFromBuilder. Each row event goes to the base class first,
' then to the matching typed event, with the row cast to its typed class. GetTypedTableSchema
' returns a small wrapper type and adds the dataset's schema to the caller's schema set unless its
' byte comparison finds a copy already there. The second table's column properties return their
' private DataColumn fields unchanged, so those fields must be assigned before callers use the
' properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this method by default, so a
            ''' breakpoint set here may not be reached under default debugger settings; the same
            ''' attribute marks every member below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionTrnGetTrnMstExtRow() As pvLorvoVexPositionTrnGetTrnMstExtRow
                ' DataTable.NewRow builds the row through the NewRowFromBuilder override below, so
                ' the cast cannot fail. The returned row takes the table's schema and default
                ' values but stays detached until it is passed to Rows.Add; until then no change
                ' events fire for it.
                Return CType(Me.NewRow,pvLorvoVexPositionTrnGetTrnMstExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is built here, so all of its rows are
                ' pvLorvoVexPositionTrnGetTrnMstExtRow. That is what lets the casts elsewhere in this
                ' class succeed.
                Return New pvLorvoVexPositionTrnGetTrnMstExtRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the same row class that NewRowFromBuilder constructs. If one of the two
            ''' changes without the other, the base table and the typed casts in this class will
            ''' disagree about the row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvLorvoVexPositionTrnGetTrnMstExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so any handlers on the untyped RowChanged event see
                ' the change before the typed event's subscribers do.
                MyBase.OnRowChanged(e)
                ' pvLorvoVexPositionTrnGetTrnMstExtRowChangedEvent is the hidden backing field
                ' Visual Basic creates for the event. Checking it for Nothing skips building the
                ' typed event arguments when nobody has subscribed.
                If (Not (Me.pvLorvoVexPositionTrnGetTrnMstExtRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so subscribers can tell an add from a
                    ' change, commit or rollback. The cast holds because every row of this table
                    ' comes from NewRowFromBuilder.
                    RaiseEvent pvLorvoVexPositionTrnGetTrnMstExtRowChanged(Me, New pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetTrnMstExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing fires before the new values are committed to the row. The base call
                ' therefore comes first, so untyped handlers can act on the pending change before
                ' typed subscribers see it.
                MyBase.OnRowChanging(e)
                ' Same subscriber check as in OnRowChanged; with no typed handler attached, only
                ' the base event is raised.
                If (Not (Me.pvLorvoVexPositionTrnGetTrnMstExtRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionTrnGetTrnMstExtRowChanging(Me, New pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetTrnMstExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted. Reading its current values
                ' from a typed handler at that point fails, because a deleted row keeps only its
                ' original version.
                MyBase.OnRowDeleted(e)
                ' Typed deleted event, raised only when a handler is attached. The handler
                ' receives the row object itself, not a copy.
                If (Not (Me.pvLorvoVexPositionTrnGetTrnMstExtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionTrnGetTrnMstExtRowDeleted(Me, New pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetTrnMstExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked. This is the last point at which a
                ' handler can still read the row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionTrnGetTrnMstExtRowDeletingEvent) Is Nothing) Then
                    ' Same cast and pass-through of e.Action as in the other three handlers. All
                    ' four handlers share the pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent
                    ' argument type.
                    RaiseEvent pvLorvoVexPositionTrnGetTrnMstExtRowDeleting(Me, New pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetTrnMstExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionTrnGetTrnMstExtRow(ByVal row As pvLorvoVexPositionTrnGetTrnMstExtRow)
                ' DataRowCollection.Remove detaches the row at once instead of marking it Deleted.
                ' Nothing is left in the table to record the deletion, so a later update pass over
                ' the table's changes will not see it. Use the row's Delete method when the
                ' removal must be tracked.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance, used only to read its Namespace and its
                ' serializable schema. Nothing from this instance is returned except through those
                ' two values.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace.
                ' This is where an inline schema can appear before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only when a declaration for it is
                ' available and accepts it otherwise, so unknown inline schema elements do not
                ' fail validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard must appear at least once and takes the diffgram element.
                ' MaxOccurs is left at its default of 1, so exactly one diffgram is expected after
                ' the optional schema elements.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values pin the wrapper type to this dataset's namespace. Reading
                ' it from the fresh instance keeps it in step with whatever namespace DsProGenBo
                ' sets.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName names the first table's class. XML that carries this
                ' type can then be matched back to pvLorvoVexPositionTrnGetTrnMstExtDataTable.
                attribute2.FixedValue = "pvLorvoVexPositionTrnGetTrnMstExtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is fetched once and reused for both the duplicate check and
                ' the final Add, so the comparison and the added schema come from the same object.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds at least one schema under
                ' the same target namespace; otherwise control falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory buffers: s1 holds the serialized dataset schema once, and s2
                    ' is refilled for each candidate already in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written into s1 once, before the loop, because it does not
                        ' change between candidates.
                        dsSchema.Write(s1)
                        ' Only schemas registered under dsSchema's target namespace are
                        ' enumerated, so a schema under any other namespace is never compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each write. Without it, a shorter
                            ' candidate would leave trailing bytes from the previous one and its
                            ' length would be wrong.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, so candidates of a different size are
                            ' skipped without reading a byte. For example, a 480-byte candidate
                            ' against a 512-byte dsSchema goes straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both streams are rewound because writing left their positions at
                                ' the end; reading from there would return -1 at once.
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair that
                                ' differs or when s1 reaches its end. The loop body is empty
                                ' because the condition does all the work: each ReadByte advances
                                ' both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The match test is whether s1's position reached its length. For
                                ' example, two 512-byte streams whose bytes all agree leave
                                ' Position at 512 = Length, so the wrapper type is returned and
                                ' dsSchema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside Try still runs the Finally block, so
                                    ' both streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop finds a match,
                        ' runs out of candidates or throws during a Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema under the namespace existed or when no candidate passed
                ' the comparison. The dataset schema is then added, and the same wrapper type is
                ' returned either way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' One private DataColumn field per column, each returned unchanged by a read-only
            ''' property further down. A field holds Nothing until something assigns it, and its
            ''' property then returns Nothing too.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ParcelID sits beside qFundCode and qStockCode. Each of these is an ordinary
            ''' DataColumn field; nothing in this class marks any of them as a key.
            ''' </summary>
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CostSC, CostFC and DevCostFC are separate columns; no expression in this class links
            ''' them, so each is read and written independently.
            ''' </summary>
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnrealisedGainsStock is followed by DRGainsStock and CRGainsStock. The same
            ''' three-column pattern repeats below for Exchg, AccruedInt (after AccruedInterest),
            ''' AmortAccre (after AmortAccreation) and Diminution.
            ''' </summary>
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The field name BndCalc_c keeps its underscore, and its accessor property must use
            ''' the same spelling.
            ''' </summary>
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            Private columnISINCode As Global.System.Data.DataColumn
            
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnqCountryID As Global.System.Data.DataColumn
            
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnStockCycle As Global.System.Data.DataColumn
            
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Fields prefixed BndSec (qRank, MaturityDate, LCD, NCD) are separate from the
            ''' unprefixed qRank, MaturityDate, LCD and NCD fields above. Each name maps to its own
            ''' DataColumn.
            ''' </summary>
            Private columnBndSecqRank As Global.System.Data.DataColumn
            
            Private columnRatingAgency As Global.System.Data.DataColumn
            
            Private columnSingleIssue As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnCoupon As Global.System.Data.DataColumn
            
            Private columnBndSecMaturityDate As Global.System.Data.DataColumn
            
            Private columnExcelBasis As Global.System.Data.DataColumn
            
            Private columnHolBasis As Global.System.Data.DataColumn
            
            Private columnSpread As Global.System.Data.DataColumn
            
            Private columnLCDAdj As Global.System.Data.DataColumn
            
            Private columnNCDAdj As Global.System.Data.DataColumn
            
            Private columnBndSecLCD As Global.System.Data.DataColumn
            
            Private columnBndSecNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDate4NCD is yet another distinct column, separate from MaturityDate and
            ''' BndSecMaturityDate.
            ''' </summary>
            Private columnMaturityDate4NCD As Global.System.Data.DataColumn
            
            Private columnqBondType As Global.System.Data.DataColumn
            
            Private columnSpecialValuation As Global.System.Data.DataColumn
            
            Private columnCreditScore As Global.System.Data.DataColumn
            
            Private columnBndCustodian As Global.System.Data.DataColumn
            
            Private columnSecuredFlag As Global.System.Data.DataColumn
            
            Private columnForeignStock As Global.System.Data.DataColumn
            
            Private columnCallableDate As Global.System.Data.DataColumn
            
            Private columnBndTypeDesc As Global.System.Data.DataColumn
            
            Private columnTerm As Global.System.Data.DataColumn
            
            Private columnClass As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PayCoupon is the last field declared. Declaration order here sets nothing on its
            ''' own; a column's position in the table comes from the order in which columns are
            ''' added to the table's column collection.
            ''' </summary>
            Private columnPayCoupon As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless base constructor gives an empty table with no columns.
                ' Everything that defines the columns happens in the calls that follow.
                MyBase.New
                ' The table name is set before initialization starts, so it is already in place
                ' while InitClass runs.
                Me.TableName = "pvLorvoVexPositionMstHstGetBndHoldingSelect"
                ' BeginInit and EndInit bracket InitClass, so the table is in its initializing
                ' state for the whole of InitClass. EndInit must follow even if nothing else
                ' changes, or the table stays in that state.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Builds an empty typed table that copies a few settings from an existing table.
                ' It copies no columns and no rows.
                MyBase.New
                Me.TableName = table.TableName
                ' Requires table.DataSet to be set, since its CaseSensitive, Locale and Namespace
                ' are read. A table that belongs to no DataSet causes a NullReferenceException on
                ' this line.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive is copied only when the source table overrides its DataSet's
                    ' value. When the two agree, the new table keeps its own default.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is copied only when the source table's
                ' namespace differs from its DataSet's.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the table, with its columns and rows, from the
                ' serialized data. InitVars then runs only after that content is in place.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field itself, with no lookup by column name. Every call hands
                    ' back the same DataColumn object, or Nothing if the field was never assigned.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Like every accessor here, this has no setter. A caller can change the
                    ' returned DataColumn's properties but cannot swap in a different column
                    ' through this class.
                    Return Me.columnqMasterID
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
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' MaturityDateColumn returns columnMaturityDate only. BndSecMaturityDate and
                    ' MaturityDate4NCD have fields of their own.
                    Return Me.columnMaturityDate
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
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    ' A caller can pass the returned column to a row's indexer or to IsNull to
                    ' reach the ParcelID value without using a string name.
                    Return Me.columnParcelID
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
                    ' CostSCColumn and CostFCColumn return two different fields. Mixing them up
                    ' yields the other column without any error, because both are plain DataColumn
                    ' values.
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
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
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
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    ' BookValueColumn and BookValue1IntColumn return separate fields, although
                    ' their names share a prefix.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' RefMarketValueFCColumn is distinct from MarketValueFCColumn above it; each
                    ' returns its own field.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' The Stock and Exchg gain accessors follow the same triple order as their
                    ' fields: the unrealised column first, then DR, then CR.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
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
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    ' ValGainsColumn and CheckValReturnColumn return the fields of the same names.
                    ' No code shown here computes either column from others.
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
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
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' PurchaseYTMColumn and ValueYTMColumn return two separate fields, read
                    ' independently.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' The DR and CR accessors for AccruedInt return columns separate from
                    ' AccruedInterestColumn; changing a value in one column changes nothing in the
                    ' others.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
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
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' The AmortAccre accessors pair with AmortAccreationColumn in the same way as
                    ' the accrued interest trio above.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' The Diminution accessors end the repeated three-column pattern.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    ' qRankColumn returns the unprefixed qRank field, not BndSecqRank; choosing
                    ' the wrong one gives a different column with no error.
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' CloseCycleColumn returns columnCloseCycle. That field is separate from
                    ' columnStockCycle, which is declared further up.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
