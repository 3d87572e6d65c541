' Defines typed ADO.NET table classes nested in the dsCALSAVOAccounting DataSet: one table's row
' factory, event relays, row removal and XML schema provider, plus a second table with eleven
' columns for temporary fee accrual transactions. Rows come from NewRow, which the
' NewRowFromBuilder override turns into typed rows; they are filled through ItemArray and added
' with Rows.Add, and DataTable's change notifications are passed on as typed events. The second
' table keys rows on fund code, accounting date, fee type and currency code through a primary-key
' unique constraint, so both Find and duplicate rejection depend on those four columns. Column
' fields are set by InitClass at construction and rebound by InitVars after cloning or
' deserialization. GetTypedTableSchema supplies the XML schema for serialization and adds the
' DataSet schema to the caller's set only when the comparison below finds no matching copy there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualCalsavoDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualCalsavoRow)
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualCalsavoRow() As LorvoVexFeeAccrualCalsavoRow
                ' The cast succeeds because NewRowFromBuilder below builds the typed row class;
                ' the returned row is detached and joins the table only when added to Rows.
                Return CType(Me.NewRow,LorvoVexFeeAccrualCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override makes NewRow return the typed row, which the cast in
                ' NewLorvoVexFeeAccrualCalsavoRow depends on.
                Return New LorvoVexFeeAccrualCalsavoRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the DataTable base as the row type of this table,
                ' matching what NewRowFromBuilder creates.
                Return GetType(LorvoVexFeeAccrualCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so the base RowChanged event fires before the typed
                ' one. The typed event is raised only when a handler is attached, so no event args
                ' are built otherwise. The cast of e.Row relies on every row in this table being
                ' the typed class.
                MyBase.OnRowChanged(e)
                ' The hidden backing field that VB creates for the event holds the handler
                ' delegate; Nothing means nobody has subscribed.
                If (Not (Me.LorvoVexFeeAccrualCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualCalsavoRowChanged(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This runs before the change is committed, so an exception thrown by a typed
                ' handler propagates out of the base change and rejects it.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualCalsavoRowChanging(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so a handler that reads its
                ' current column values gets an exception; only the original version stays
                ' readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualCalsavoRowDeleted(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its current
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualCalsavoRowDeleting(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualCalsavoRow(ByVal row As LorvoVexFeeAccrualCalsavoRow)
                ' Rows.Remove takes the row out of the collection outright instead of marking it
                ' Deleted, so no pending delete is left for a later update to process.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The table is described as a complex type whose sequence accepts any XML Schema
                ' content followed by a diffgram element, both validated laxly, and which carries
                ' the DataSet namespace and the table type name as fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and serializable
                ' schema; none of its data is used.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema-namespace content
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram content is required once; MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value matches this class name, which lets a reader of the schema map
                ' the element back to this table type.
                attribute2.FixedValue = "LorvoVexFeeAccrualCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds schemas for the
                ' DataSet's target namespace; otherwise control falls through and the schema is
                ' added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each existing schema for
                        ' that namespace is then written to the reused s2 stream for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the bytes of the previous candidate, so each
                            ' comparison sees only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A differing length rules a candidate out without reading bytes; for
                            ' example, a 1200-byte s1 against a 1180-byte s2 goes straight to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and stops at the first
                                ' pair that differs or when s1 has been fully read; the loop body
                                ' is empty because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has consumed all of s1, the candidate counts as
                                ' the same schema and the method returns without adding dsSchema,
                                ' so the set gets no duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema was judged equal, or when the namespace had no
                ' schemas at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualTempTrnDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualTempTrnRow)
            
            ''' <summary>
            ''' These column fields are filled by InitClass or InitVars and returned by the Column
            ''' properties below, so they stay Nothing until one of those methods has run.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnqFeeType As DataColumn
            
            Private columnJouDesc As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnBaseAmt As DataColumn
            
            Private columnBFBaseAmt As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnTaxAmount As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns, the constraint and the
                ' column settings are set up as one initialization step.
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualTempTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two culture objects for the same name
                ' count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the fields to them by name, because InitClass is not run on this
                ' path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouDescColumn() As DataColumn
                Get
                    Return Me.columnJouDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseAmtColumn() As DataColumn
                Get
                    Return Me.columnBaseAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFBaseAmtColumn() As DataColumn
                Get
                    Return Me.columnBFBaseAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAmountColumn() As DataColumn
                Get
                    Return Me.columnTaxAmount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is Rows.Count, so rows marked Deleted but not yet accepted are still
                    ' counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTempTrnRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection before
                    ' the cast runs.
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualTempTrnRow)
                End Get
            End Property
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTempTrnRowChanging As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTempTrnRowChanged As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTempTrnRowDeleting As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTempTrnRowDeleted As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualTempTrnRow(ByVal row As LorvoVexFeeAccrualTempTrnRow)
                ' Rows.Add throws if the row already belongs to a table, if a non-null column is
                ' empty, or if its four key values duplicate an existing row.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualTempTrnRow( _
                        ByVal qFundCode As String,  _
                        ByVal AccDate As Date,  _
                        ByVal qFeeType As String,  _
                        ByVal JouDesc As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal BaseAmt As Decimal,  _
                        ByVal BFBaseAmt As Decimal,  _
                        ByVal Amount As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal TaxAmount As Decimal) As LorvoVexFeeAccrualTempTrnRow
                ' Values are assigned by position through ItemArray, in the order InitClass adds
                ' the columns, so the argument order must follow that column order; for example,
                ' the sixth value, BaseAmt, lands in column index 5.
                Dim rowLorvoVexFeeAccrualTempTrnRow As LorvoVexFeeAccrualTempTrnRow = CType(Me.NewRow,LorvoVexFeeAccrualTempTrnRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, qFeeType, JouDesc, qCurrencyCode, BaseAmt, BFBaseAmt, Amount, KeyInDate, KeyInBy, TaxAmount}
                ' Setting ItemArray checks each value against its column, so a string longer than
                ' the column's MaxLength, such as a four-character currency code against the limit
                ' of 3, throws here before the row is added.
                rowLorvoVexFeeAccrualTempTrnRow.ItemArray = columnValuesArray
                ' A row whose fund code, accounting date, fee type and currency code match an
                ' existing row fails Constraint1 and is not added.
                Me.Rows.Add(rowLorvoVexFeeAccrualTempTrnRow)
                Return rowLorvoVexFeeAccrualTempTrnRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeAccDateqFeeTypeqCurrencyCode(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal qCurrencyCode As String) As LorvoVexFeeAccrualTempTrnRow
                ' Find searches on the primary key that Constraint1 sets, so the values must
                ' follow its column order: fund code, accounting date, fee type, currency code. It
                ' returns Nothing when no row matches, and the date must match exactly, including
                ' any time part.
                Return CType(Me.Rows.Find(New Object() {qFundCode, AccDate, qFeeType, qCurrencyCode}),LorvoVexFeeAccrualTempTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance;
                ' InitVars then points that clone's fields at its own columns, which would
                ' otherwise stay Nothing.
                Dim cln As LorvoVexFeeAccrualTempTrnDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTempTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy so that they produce this typed class rather
                ' than a plain DataTable.
                Return New LorvoVexFeeAccrualTempTrnDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name; a name missing from the collection leaves its field as
                ' Nothing, and the matching Column property then returns Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnJouDesc = MyBase.Columns("JouDesc")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnBaseAmt = MyBase.Columns("BaseAmt")
                Me.columnBFBaseAmt = MyBase.Columns("BFBaseAmt")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positions that the ItemArray
                ' in AddLorvoVexFeeAccrualTempTrnRow relies on.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnJouDesc = New DataColumn("JouDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouDesc)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnBaseAmt = New DataColumn("BaseAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseAmt)
                Me.columnBFBaseAmt = New DataColumn("BFBaseAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFBaseAmt)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnTaxAmount = New DataColumn("TaxAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmount)
                ' The true argument makes this four-column unique constraint the table's primary
                ' key, which is what Rows.Find in FindByqFundCodeAccDateqFeeTypeqCurrencyCode
                ' searches on, and which rejects duplicate key combinations.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnAccDate, Me.columnqFeeType, Me.columnqCurrencyCode}, true))
                ' Every one of the eleven columns disallows null, so each value has to be
                ' supplied; string columns are capped at 15 characters for fund code, 20 for fee
                ' type, 250 for the journal description, 3 for currency code and 50 for the
                ' entered-by value.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnAccDate.AllowDBNull = false
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.MaxLength = 20
                Me.columnJouDesc.AllowDBNull = false
                Me.columnJouDesc.MaxLength = 250
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnBaseAmt.AllowDBNull = false
                Me.columnBFBaseAmt.AllowDBNull = false
                Me.columnAmount.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnTaxAmount.AllowDBNull = false
            End Sub
            
        End Class
        
    End Class
    
End Namespace
