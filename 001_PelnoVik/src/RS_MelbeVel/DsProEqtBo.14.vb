' Declares members of two tables nested in the typed DataSet DsProEqtBo: the rest of
' TmpCorpEventDataTable, and the opening part of TELVORALocalDivReceivedDataTable.
' TmpCorpEventDataTable creates typed rows, relays row events, removes rows and supplies an XML
' schema. TELVORALocalDivReceivedDataTable holds its column fields, constructors, column
' accessors, row count, indexer, events and row add. Row notifications enter through the four
' DataTable On... overrides; each calls the base method first, then raises its typed event with
' the row cast to TmpCorpEventRow. GetTypedTableSchema is shared and builds an open-content
' complex type, adding the DataSet's own schema to the caller's set unless a byte comparison finds
' it already there. The parameterless TELVORALocalDivReceived constructor sets the table name,
' then runs InitClass between BeginInit and EndInit, while the serialization constructor lets the
' base restore the table and only calls InitVars.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class TmpCorpEventDataTable
        Inherits TypedTableBase(Of TmpCorpEventRow)
        
        ''' <summary>
        ''' DataTable calls this whenever it builds a row, for example through NewRow or while
        ''' loading data, so the rows this table creates are TmpCorpEventRow instances; the CType
        ''' casts in the event overrides below depend on that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TmpCorpEventRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the same row class that NewRowFromBuilder instantiates; if one of the two is
        ''' changed without the other, the table would describe its rows as a type it does not
        ''' create.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TmpCorpEventRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the plain RowChanged event run before handlers
        ''' of the typed TmpCorpEventRowChanged event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' TmpCorpEventRowChangedEvent is the hidden delegate field behind the event; testing
            ' it skips building a TmpCorpEventRowChangeEvent when nobody has subscribed, since
            ' RaiseEvent with no handlers does nothing anyway.
            If (Not (Me.TmpCorpEventRowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so typed handlers see the same
                ' DataRowAction (Add, Change, Commit and so on) as plain RowChanged handlers.
                RaiseEvent TmpCorpEventRowChanged(Me, New TmpCorpEventRowChangeEvent(CType(e.Row,TmpCorpEventRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied; as in OnRowChanged, the generic RowChanging handlers
        ''' run before the typed ones.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TmpCorpEventRowChangingEvent) Is Nothing) Then
                RaiseEvent TmpCorpEventRowChanging(Me, New TmpCorpEventRowChangeEvent(CType(e.Row,TmpCorpEventRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so typed handlers reading its
        ''' Current values get a DeletedRowInaccessibleException and must ask for
        ''' DataRowVersion.Original instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TmpCorpEventRowDeletedEvent) Is Nothing) Then
                RaiseEvent TmpCorpEventRowDeleted(Me, New TmpCorpEventRowChangeEvent(CType(e.Row,TmpCorpEventRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs while the row is still readable, which makes this the last point where handlers can
        ''' read its current values before the delete takes effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TmpCorpEventRowDeletingEvent) Is Nothing) Then
                RaiseEvent TmpCorpEventRowDeleting(Me, New TmpCorpEventRowChangeEvent(CType(e.Row,TmpCorpEventRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove works as Delete followed by AcceptChanges for that row, so the row leaves
        ''' the table with no pending delete for a later database update; calling Delete on the row
        ''' keeps that pending change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTmpCorpEventRow(ByVal row As TmpCorpEventRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by an XmlSchemaProviderAttribute, this supplies the XML type used when the table
        ''' is serialized with XmlSerializer or described in a service contract. The returned type
        ''' is open content: any number of elements from the XML Schema namespace followed by one
        ''' diffgram element, plus two fixed attributes. As a side effect it makes sure xs holds the
        ''' DataSet's own schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DsProEqtBo is built only to read its Namespace and its serializable schema;
            ' its tables and rows are not used.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how an XmlSchemaParticle expresses
            ' "zero to unbounded", leaving room for any number of inline schema elements.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing means a validator checks these elements only when it has a schema for
            ' them and otherwise accepts them unchecked.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1 here, so exactly one diffgram element is expected
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the namespace attribute to the DataSet's namespace, so XML that
            ' declares a different value does not validate against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The literal has to keep matching the class name TmpCorpEventDataTable if the class
            ' is ever renamed.
            attribute2.FixedValue = "TmpCorpEventDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds at least one schema for the same target namespace is a
            ' comparison needed; otherwise control goes straight to xs.Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written into s1 once; every candidate is then written
                    ' into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' SetLength(0) discards the bytes of the previous candidate, so s2 holds
                        ' only the current schema before its length is compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without reading
                        ' bytes; for example, 1200 bytes in s1 against 1180 in s2 moves straight
                        ' on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in lockstep, and AndAlso stops the loop before
                            ' ReadByte is called once s1 is at its end. With 1200 bytes and a
                            ' mismatch at index 3, s1.Position stops at 4.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1.Position equal to s1.Length means the loop read all of s1; the
                            ' type is then returned without calling xs.Add, so the set is not
                            ' given a second copy of that schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory streams are closed on every exit from the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held no schema for this target namespace or no candidate passed the
            ' comparison; either way the caller's set now contains the DataSet schema.
            xs.Add(dsSchema)
            ' The same complex type is returned on both paths; only the change to xs depends on
            ' the comparison.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TELVORALocalDivReceivedDataTable
        Inherits TypedTableBase(Of TELVORALocalDivReceivedRow)
        
        ''' <summary>
        ''' Each column field below is stored once and returned as it is by its matching ...Column
        ''' property. The Friend constructor assigns none of them, so they stay Nothing there unless
        ''' something else sets them.
        ''' </summary>
        Private columnReceipt As DataColumn
        
        Private columnBranch As DataColumn
        
        Private columnTrnDate As DataColumn
        
        Private columnNomsType As DataColumn
        
        Private columnCounter As DataColumn
        
        Private columnRBankCode As DataColumn
        
        Private columnRBankBranch As DataColumn
        
        Private columnRChqNo As DataColumn
        
        Private columnRChqDate As DataColumn
        
        Private columnRChqType As DataColumn
        
        Private columnRTerritory As DataColumn
        
        Private columnBankChrg As DataColumn
        
        Private columnNomsChrg As DataColumn
        
        Private columnOSNomsChrg As DataColumn
        
        Private columnRegRefNo As DataColumn
        
        Private columnPaytDate As DataColumn
        
        Private columnDivNo As DataColumn
        
        Private columnDivType As DataColumn
        
        Private columnParValue As DataColumn
        
        Private columnDivRate As DataColumn
        
        Private columnTaxRate As DataColumn
        
        Private columnTaxAmt As DataColumn
        
        Private columnTaxExempt As DataColumn
        
        Private columnCent As DataColumn
        
        Private columnQty As DataColumn
        
        Private columnOSQty As DataColumn
        
        Private columnGrossAmt As DataColumn
        
        Private columnAmount As DataColumn
        
        Private columnCurrency As DataColumn
        
        Private columnCurrRate As DataColumn
        
        Private columnNetAmt As DataColumn
        
        Private columnOSAmt As DataColumn
        
        ''' <summary>
        ''' Builds an empty, named table with its own column setup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs, so the table already has its final name while
            ' its columns are being set up.
            Me.TableName = "TELVORALocalDivReceived"
            ' InitClass runs between BeginInit and EndInit, so the whole setup is one
            ' initialization of the table; moving the call outside this pair would run it as
            ' ordinary changes.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing untyped table, not its columns or
        ''' rows. table.DataSet must not be Nothing, because the first comparison reads
        ''' table.DataSet.CaseSensitive.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values, so a table that merely inherited them from its DataSet keeps
            ' inheriting instead of fixing a value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects that both
            ' print "en-US" count as equal and Locale is left alone.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they match the DataSet's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized: the base constructor restores the table from info,
        ''' and InitVars runs afterwards, so whatever it does sees the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the stored column object, which callers can pass to row indexers, for example
        ''' row(table.ReceiptColumn), without a lookup by name; the other ...Column properties below
        ''' work the same way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceiptColumn() As DataColumn
            Get
                Return Me.columnReceipt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BranchColumn() As DataColumn
            Get
                Return Me.columnBranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnDateColumn() As DataColumn
            Get
                Return Me.columnTrnDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomsTypeColumn() As DataColumn
            Get
                Return Me.columnNomsType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterColumn() As DataColumn
            Get
                Return Me.columnCounter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RBankCodeColumn() As DataColumn
            Get
                Return Me.columnRBankCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RBankBranchColumn() As DataColumn
            Get
                Return Me.columnRBankBranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RChqNoColumn() As DataColumn
            Get
                Return Me.columnRChqNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RChqDateColumn() As DataColumn
            Get
                Return Me.columnRChqDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RChqTypeColumn() As DataColumn
            Get
                Return Me.columnRChqType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RTerritoryColumn() As DataColumn
            Get
                Return Me.columnRTerritory
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankChrgColumn() As DataColumn
            Get
                Return Me.columnBankChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomsChrgColumn() As DataColumn
            Get
                Return Me.columnNomsChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OSNomsChrgColumn() As DataColumn
            Get
                Return Me.columnOSNomsChrg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegRefNoColumn() As DataColumn
            Get
                Return Me.columnRegRefNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaytDateColumn() As DataColumn
            Get
                Return Me.columnPaytDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivNoColumn() As DataColumn
            Get
                Return Me.columnDivNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivTypeColumn() As DataColumn
            Get
                Return Me.columnDivType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParValueColumn() As DataColumn
            Get
                Return Me.columnParValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DivRateColumn() As DataColumn
            Get
                Return Me.columnDivRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAmtColumn() As DataColumn
            Get
                Return Me.columnTaxAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxExemptColumn() As DataColumn
            Get
                Return Me.columnTaxExempt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CentColumn() As DataColumn
            Get
                Return Me.columnCent
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtyColumn() As DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OSQtyColumn() As DataColumn
            Get
                Return Me.columnOSQty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossAmtColumn() As DataColumn
            Get
                Return Me.columnGrossAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrRateColumn() As DataColumn
            Get
                Return Me.columnCurrRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetAmtColumn() As DataColumn
            Get
                Return Me.columnNetAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OSAmtColumn() As DataColumn
            Get
                Return Me.columnOSAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides the property from designer property grids. Rows.Count also counts
        ''' rows that are marked Deleted but not yet accepted, so it can be larger than the number
        ''' of live rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TELVORALocalDivReceivedRow
            Get
                ' An index outside 0 to Count minus 1 throws, and the cast assumes every row is a
                ' TELVORALocalDivReceivedRow.
                Return CType(Me.Rows(index),TELVORALocalDivReceivedRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TELVORALocalDivReceivedRowChanging As TELVORALocalDivReceivedRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TELVORALocalDivReceivedRowChanged As TELVORALocalDivReceivedRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TELVORALocalDivReceivedRowDeleting As TELVORALocalDivReceivedRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TELVORALocalDivReceivedRowDeleted As TELVORALocalDivReceivedRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add rejects a row that already belongs to a table, so the row should come from this
        ''' table's NewRow and still be detached. The add can also throw if the row breaks a
        ''' constraint of the table, such as a unique or non-null column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTELVORALocalDivReceivedRow(ByVal row As TELVORALocalDivReceivedRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
