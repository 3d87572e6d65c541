' Holds two typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The first adds
' typed row creation, typed change and delete events, and an XML schema provider; the provider
' registers the DataSet's schema in a schema set only when no byte-identical copy is already
' there. The second table builds eleven non-null columns in its constructor, with a composite
' primary key of fund code, accounting date, fee type and currency code, and adds typed accessors,
' add and find helpers. Its column fields are set by InitClass on normal construction and re-bound
' by name through InitVars after cloning or deserialization, so the names in both methods must
' stay identical.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexFeeAccrualCalsavoDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualCalsavoRow)
        
        ''' <summary>
        ''' Returns a detached row that already has this table's columns and defaults; it is not in
        ''' Rows until it is added, so unsaved rows never appear in lookups or counts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexFeeAccrualCalsavoRow() As LorvoVexFeeAccrualCalsavoRow
            Return CType(Me.NewRow,LorvoVexFeeAccrualCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow produce the typed row; the cast in NewLorvoVexFeeAccrualCalsavoRow depends on
            ' this.
            Return New LorvoVexFeeAccrualCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, so typed row arrays it builds
        ''' come out as LorvoVexFeeAccrualCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LorvoVexFeeAccrualCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain DataTable.RowChanged handlers see the change before
        ''' the typed event does. The test on the event's hidden backing delegate skips building
        ''' event arguments when nobody has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexFeeAccrualCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualCalsavoRowChanged(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed; an exception thrown from a handler of either the
        ''' base or the typed event aborts the change, so handlers can serve as validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexFeeAccrualCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualCalsavoRowChanging(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers that read its current values
        ''' get a DeletedRowInaccessibleException; they must read original versions instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexFeeAccrualCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualCalsavoRowDeleted(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fired while the row is still readable, which makes this the place for handlers that need
        ''' the row's values before deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexFeeAccrualCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualCalsavoRowDeleting(Me, New LorvoVexFeeAccrualCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending delete is left for a later save; row.Delete would keep one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexFeeAccrualCalsavoRow(ByVal row As LorvoVexFeeAccrualCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that the serializer uses for this table: any number of inline
        ''' XML Schema elements, then at least one diffgram element, plus fixed attributes naming
        ''' the DataSet namespace and table class. As a side effect it makes sure the whole DataSet
        ''' schema is in the supplied set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard lets the table's own schema travel inline; MinOccurs 0 and
            ' MaxOccurs Decimal.MaxValue make it optional and unbounded, and Lax validates only
            ' elements whose schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard requires at least one diffgram element, which carries the row
            ' data and its change state; MaxOccurs is left at its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values let a reader check that the XML belongs to this DataSet
            ' namespace and to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when the set already holds a schema for the same target
            ' namespace; otherwise control goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once to s1 and then compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clearing s2 stops bytes from a longer earlier candidate trailing after a
                        ' shorter one and upsetting the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths cannot match, so the byte loop is skipped; for example
                        ' a 1200-byte s1 against a 1180-byte candidate goes straight to the next
                        ' schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, so the loop stops at the
                            ' first differing byte or at the end of s1. With equal lengths both
                            ' reach the end together and ReadByte never compares the end marker
                            ' against real data.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position at the end means every byte matched, so the identical
                            ' schema is already registered and the type is returned without adding
                            ' a duplicate. If, say, byte 37 differed, Position would be 38, not
                            ' 1200, and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return from inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte; the
            ' DataSet schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexFeeAccrualTempTrnDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualTempTrnRow)
        
        ''' <summary>
        ''' Each field caches one DataColumn for the typed accessors; InitClass fills them on
        ''' construction and InitVars re-binds them to whichever columns the table currently holds.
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
        
        ''' <summary>
        ''' TableName is set before InitClass, and BeginInit and EndInit bracket the column and
        ''' constraint setup so it is treated as a single initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexFeeAccrualTempTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but adds no columns, so the column
        ''' fields stay Nothing until InitVars runs. The table must belong to a DataSet, or the
        ''' comparisons below fail with a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' owning DataSet, so otherwise this table keeps inheriting the DataSet's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two instances of the same culture
            ' count as equal.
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
        ''' The base constructor restores columns and rows from the serialized data, so only
        ''' InitVars is called here; calling InitClass would try to add the columns a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFeeTypeColumn() As DataColumn
            Get
                Return Me.columnqFeeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JouDescColumn() As DataColumn
            Get
                Return Me.columnJouDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseAmtColumn() As DataColumn
            Get
                Return Me.columnBaseAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFBaseAmtColumn() As DataColumn
            Get
                Return Me.columnBFBaseAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAmountColumn() As DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, which also counts rows marked Deleted until changes are
        ''' accepted; Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional index from 0 to Count minus 1; an index outside that range throws from Rows,
        ''' and a row marked Deleted can be returned here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTempTrnRow
            Get
                Return CType(Me.Rows(index),LorvoVexFeeAccrualTempTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTempTrnRowChanging As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTempTrnRowChanged As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTempTrnRowDeleting As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTempTrnRowDeleted As LorvoVexFeeAccrualTempTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexFeeAccrualTempTrnRow(ByVal row As LorvoVexFeeAccrualTempTrnRow)
            ' The row must come from NewLorvoVexFeeAccrualTempTrnRow on this table and have every
            ' non-null column set.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values go into ItemArray by position, so their order must match the column order set
        ''' in InitClass: fund code, date, fee type, description, currency, the three amounts,
        ''' key-in date, key-in user, then tax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexFeeAccrualTempTrnRow(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal JouDesc As String, ByVal qCurrencyCode As String, ByVal BaseAmt As Decimal, ByVal BFBaseAmt As Decimal, ByVal Amount As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TaxAmount As Decimal) As LorvoVexFeeAccrualTempTrnRow
            Dim rowLorvoVexFeeAccrualTempTrnRow As LorvoVexFeeAccrualTempTrnRow = CType(Me.NewRow,LorvoVexFeeAccrualTempTrnRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, qFeeType, JouDesc, qCurrencyCode, BaseAmt, BFBaseAmt, Amount, KeyInDate, KeyInBy, TaxAmount}
            ' Strings longer than their column's MaxLength are rejected here; a Nothing string
            ' leaves its column without a value, which every column of this table refuses.
            rowLorvoVexFeeAccrualTempTrnRow.ItemArray = columnValuesArray
            ' Adding checks the primary key, so a second row with the same fund code, date, fee
            ' type and currency code throws a ConstraintException and is not added.
            Me.Rows.Add(rowLorvoVexFeeAccrualTempTrnRow)
            Return rowLorvoVexFeeAccrualTempTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key from InitClass; values must be in key order, and Nothing
        ''' comes back when no row matches. Dates compare exactly, so a midnight value does not
        ''' match a stored value carrying a time of day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeAccDateqFeeTypeqCurrencyCode(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal qCurrencyCode As String) As LorvoVexFeeAccrualTempTrnRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, AccDate, qFeeType, qCurrencyCode}),LorvoVexFeeAccrualTempTrnRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance; InitVars then
        ''' points the clone's fields at the clone's own columns instead of this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As LorvoVexFeeAccrualTempTrnDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTempTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Clone and Copy in the base DataTable use this to build the new table; returning a plain
        ''' DataTable would make the CType in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New LorvoVexFeeAccrualTempTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field by column name; a column renamed in InitClass but not here leaves its
        ''' field Nothing, since the name lookup returns Nothing for a missing column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
        ''' <summary>
        ''' Called only from the public constructor; the order of Columns.Add calls fixes the
        ''' ItemArray order used by the add method that takes values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFeeType)
            Me.columnJouDesc = New DataColumn("JouDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJouDesc)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnBaseAmt = New DataColumn("BaseAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseAmt)
            Me.columnBFBaseAmt = New DataColumn("BFBaseAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFBaseAmt)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnTaxAmount = New DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            ' The last argument makes this unique constraint the primary key, which is what
            ' Rows.Find in the find method relies on; a repeated key combination raises a
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnAccDate, Me.columnqFeeType, Me.columnqCurrencyCode}, true))
            ' Every column refuses DBNull, so a row from NewLorvoVexFeeAccrualTempTrnRow needs all
            ' eleven values set before it can be added.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnAccDate.AllowDBNull = false
            Me.columnqFeeType.AllowDBNull = false
            Me.columnqFeeType.MaxLength = 20
            Me.columnJouDesc.AllowDBNull = false
            Me.columnJouDesc.MaxLength = 250
            Me.columnqCurrencyCode.AllowDBNull = false
            ' MaxLength is enforced when a value is set; for example a four-letter currency code
            ' is rejected because this column allows three characters.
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
