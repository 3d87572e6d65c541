' Defines part of the typed DataSet DsProGenBo: two nested DataTable classes whose rows are of
' their own typed row classes. The first table makes its rows through NewRowFromBuilder and
' re-raises each base row notification as a typed event carrying the cast row and its action. It
' also supplies an XML schema type for itself, adding the whole DataSet schema to the caller's
' schema set unless a byte-identical copy is already there. The second table can be built empty
' under a fixed name, copied from another table's settings, or restored from serialization. It
' exposes every column as a read-only DataColumn property and declares typed Changing/Changed and
' Deleting/Deleted events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
        
        ''' <summary>
        ''' Returns a new detached row of the typed class; NewRow builds it through
        ''' NewRowFromBuilder below, so the CType cast holds. The row is not part of the table until
        ''' it is passed to Rows.Add, and until then its columns hold their default values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow() As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it creates a row, whether from NewRow, loading or merging,
        ''' so the rows this table creates are all of the typed row class, which is what lets the
        ''' casts in the event overrides below succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it needs the type itself, for
        ''' example when allocating typed row arrays; it has to agree with the class
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so ordinary RowChanged subscribers hear of the change
        ''' before typed ones. Example: assigning a value to one column of a row already in the
        ''' table gives e.Action = Change, and typed subscribers receive that same row cast to the
        ''' typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The delegate field VB keeps behind the event is Nothing until a handler is added, so
            ' with no subscribers no event args object is built and nothing is raised.
            If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a proposed change is applied; a handler that throws here stops the change,
        ''' so validation belongs on this event rather than on the Changed one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers get the row already in its deleted state, so its current values can no longer
        ''' be read; only an Original version, if the row had one, remains readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its values, so this is the last point where handlers
        ''' can read its current values normally.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright rather than marking it deleted, so no Deleted row is
        ''' left for a data adapter to send as a delete; the row's Delete method is the route when
        ''' the removal must be saved back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized by XmlSerializer, as
        ''' the XmlSchemaProvider attribute on a table class names this method; it also makes sure
        ''' the DataSet's full schema is present in xs before returning.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DsProGenBo is used only to read its namespace and its full schema; it is not
            ' returned or kept.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace
            ' (Decimal.MaxValue is how XmlSchemaAny expresses unbounded), so an inline schema may
            ' or may not precede the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, since
            ' MaxOccurs keeps its default of one; Lax processing validates content only where a
            ' schema for it is known.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes tie the serialized element to the DataSet's namespace and to this
            ' table's type name, so a reader can tell which typed table the content belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A byte comparison is needed only when xs already holds schemas for the same target
            ' namespace; otherwise control skips straight to adding the DataSet schema.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory so they can be compared as bytes: s1 receives
                ' the DataSet schema once, while s2 is reused for each candidate.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Every schema registered under that target namespace is a candidate, so
                    ' several may be written and compared in turn.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write keeps a longer earlier candidate's
                        ' trailing bytes from sticking to a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be identical, so only equal-length
                        ' candidates are scanned. Example: s1 of 1500 bytes against a 1480-byte
                        ' candidate is skipped at once.
                        If (s1.Length = s2.Length) Then
                            ' Writing left both streams at their ends, so they are rewound before
                            ' reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step and the loop ends at the
                            ' first differing byte or at the end of s1. Example: with 1500 bytes
                            ' each and the first mismatch at index 40, both reads consume that
                            ' byte, so s1.Position stops at 41, not 1500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' a duplicate; the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early return and any
                    ' exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace or none matched byte for byte, so
            ' the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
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
        ''' The table name is set first, then InitClass runs between BeginInit and EndInit, so
        ''' whatever InitClass sets up is completed together when EndInit ends the initialization
        ''' bracket.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexPositionMstHstGetEqtHoldingSelect"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings, not columns or rows, from an existing table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning DataSet's, so matching ones
        ''' keep following the DataSet; Prefix and MinimumCapacity are always copied. The table must
        ''' belong to a DataSet, since table.DataSet is read without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name; for example a table in en-GB inside a DataSet
            ' in en-US gets its own Locale, while en-US in both leaves it unset here.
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
        ''' Used by serialization: the base constructor first restores the table from info, and only
        ''' afterwards is InitVars called on the restored table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property here hands back the table's own DataColumn object, not a copy, so
        ''' it can be used in Select filters or to read a value from any row by column, and changes
        ''' to its properties affect the table itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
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
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        ''' <summary>
        ''' Changing is the place for checks before a row edit is applied; the delegate field VB
        ''' keeps behind this event stays Nothing until a handler is added.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' Changed is the notification for an edit that has already been applied, so handlers see
        ''' the new values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting is the notification while the row's current values can still be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' Deleted is the notification once the row is in its deleted state, when only Original
        ''' values, if any, remain readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
