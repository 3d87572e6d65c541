' Defines typed in-memory tables for a dataset. One table's part covers typed row creation,
' row-change events, row removal and XML schema export. The other table is complete and stores
' eleven non-null columns, keyed uniquely by fund code, accounting date, fee type and currency
' code. A table built directly gets its columns from InitClass. A cloned or deserialized table
' rebinds its cached column fields by name in InitVars, and the typed accessors, Add and Find
' helpers read those fields. Base DataTable notifications are forwarded as typed events that carry
' the cast row. GetTypedTableSchema describes a table to XML serialization with wildcard content
' and registers the dataset schema in the caller's schema set only when an identical copy is not
' already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexFeeAccrualTempTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTempTrnRow)
            
            ''' <summary>
            ''' Returns a row shaped by this table's columns but detached: it is not in Rows until
            ''' it is added, so callers can fill every value before constraints on the table are
            ''' checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTempTrnRow() As LorvoVexFeeAccrualTempTrnRow
                Return CType(Me.NewRow,LorvoVexFeeAccrualTempTrnRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates comes through here, so NewRow yields the typed row.
                ' The cast in NewLorvoVexFeeAccrualTempTrnRow depends on it.
                Return New LorvoVexFeeAccrualTempTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexFeeAccrualTempTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before the typed handlers do.
                MyBase.OnRowChanged(e)
                ' The hidden backing delegate for the typed event is Nothing while no handler is
                ' attached, so the cast and the event-args allocation are skipped when nobody
                ' listens.
                If (Not (Me.LorvoVexFeeAccrualTempTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTempTrnRowChanged(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This runs before the change is committed, and an exception from any handler
                ' propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualTempTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTempTrnRowChanging(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualTempTrnRowDeletedEvent) Is Nothing) Then
                    ' By this point the row is in the Deleted state, so a handler that reads
                    ' current values gets an exception and must read DataRowVersion.Original
                    ' instead.
                    RaiseEvent LorvoVexFeeAccrualTempTrnRowDeleted(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Unlike the Deleted case, the row's current values are still readable here
                ' because the deletion has not yet been applied.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualTempTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTempTrnRowDeleting(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTempTrnRow(ByVal row As LorvoVexFeeAccrualTempTrnRow)
                ' Rows.Remove takes the row out of the collection entirely rather than marking it
                ' Deleted, so no pending deletion remains for a later database update to apply.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serialization uses for this table. The content
                ' is a sequence of two wildcards: any number of elements from the XML Schema
                ' namespace for an inline schema, then exactly one diffgram element. Two fixed
                ' attributes pin the dataset namespace and the table type name. Before returning,
                ' the dataset's own schema is added to xs unless an identical copy is already
                ' present.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance exists only so its Namespace and serializable schema can
                ' be read; it holds no data.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with a MaxOccurs of Decimal.MaxValue means the inline
                ' schema may be absent or repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, a validator checks matched elements only when it already
                ' holds a schema for them and otherwise accepts them.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue means an instance document may carry only this exact namespace value
                ' for the attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualTempTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas sharing the dataset schema's target namespace can be duplicates, so
                ' the byte comparison is skipped when the set holds none of them.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once. Each candidate is then written
                        ' into s2 after SetLength(0) clears the previous candidate's bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most candidates cheaply. Serialized
                            ' schemas of different byte lengths cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or at the first unequal pair. For two 500-byte
                                ' schemas that differ at the 121st byte, s1.Position ends at 121,
                                ' not 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched. The schema is
                                ' already in the set, so returning here avoids adding it a second
                                ' time; the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return and on any exception from
                        ' Write or the enumeration, so neither stream is left open.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no schema in the set matched byte for byte, including
                ' when none shared the target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTrnHstRow)
            
            ''' <summary>
            ''' The column fields cache references into Columns. InitClass sets them on normal
            ''' construction, and InitVars resets them by name after cloning or deserialization.
            ''' Every typed column property and row accessor depends on them pointing at columns of
            ''' this instance.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnqFeeType As Global.System.Data.DataColumn
            
            Private columnJouDesc As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnBaseAmount As Global.System.Data.DataColumn
            
            Private columnBFBaseAmount As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnTaxAmount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before BeginInit. BeginInit and EndInit bracket InitClass so
                ' the table is in initialization mode while the columns and the key constraint are
                ' added.
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualTrnHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table. CaseSensitive, Locale and
                ' Namespace are copied only where the source differs from its DataSet, so
                ' inherited values keep following the dataset. table.DataSet must not be Nothing,
                ' because it is dereferenced in every comparison.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Columns are not copied here. The column fields stay Nothing until InitVars runs
                ' after columns exist in this table.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns from the serialized data, and InitClass is
                ' not called. InitVars only binds the cached fields to those restored columns by
                ' name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJouDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFBaseAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFBaseAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this out of designer property grids. The count includes rows
            ''' marked Deleted, because they remain in Rows until changes are accepted.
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
            ''' The index is a position in Rows, counting deleted rows. An index outside 0 to Count
            ''' - 1 makes the Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTrnHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each event's backing delegate stays Nothing until a handler attaches. That is the
            ''' condition the OnRow overrides test before raising typed events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTrnHstRowChanging As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTrnHstRowChanged As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTrnHstRowDeleting As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTrnHstRowDeleted As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualTrnHstRow(ByVal row As LorvoVexFeeAccrualTrnHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualTrnHstRow(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal JouDesc As String, ByVal qCurrencyCode As String, ByVal BaseAmount As Decimal, ByVal BFBaseAmount As Decimal, ByVal Amount As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TaxAmount As Decimal) As LorvoVexFeeAccrualTrnHstRow
                ' The values below are assigned by position, so element 0 goes to qFundCode,
                ' element 5 to BaseAmount and element 10 to TaxAmount, matching the column order
                ' fixed in InitClass.
                Dim rowLorvoVexFeeAccrualTrnHstRow As LorvoVexFeeAccrualTrnHstRow = CType(Me.NewRow,LorvoVexFeeAccrualTrnHstRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, qFeeType, JouDesc, qCurrencyCode, BaseAmount, BFBaseAmount, Amount, KeyInDate, KeyInBy, TaxAmount}
                rowLorvoVexFeeAccrualTrnHstRow.ItemArray = columnValuesArray
                ' The row joins Rows only here, so the key constraint is checked at this point. A
                ' second call with the same fund code, AccDate, fee type and currency code but
                ' different amounts throws and leaves the new row detached.
                Me.Rows.Add(rowLorvoVexFeeAccrualTrnHstRow)
                Return rowLorvoVexFeeAccrualTrnHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeAccDateqFeeTypeqCurrencyCode(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal qCurrencyCode As String) As LorvoVexFeeAccrualTrnHstRow
                ' Constraint1 makes these four columns the primary key in this order, so the
                ' values must be passed in the same order. AccDate must match exactly, time of day
                ' included, and the result is Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qFundCode, AccDate, qFeeType, qCurrencyCode}),LorvoVexFeeAccrualTrnHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies schema only, not rows, into a fresh instance from
                ' CreateInstance. InitVars then points the clone's column fields at the columns
                ' that instance actually holds.
                Dim cln As LorvoVexFeeAccrualTrnHstDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTrnHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this, so they produce this typed table instead of a
                ' plain DataTable.
                Return New LorvoVexFeeAccrualTrnHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, and a name missing from Columns yields Nothing. A
                ' renamed column would therefore leave its field and its typed property returning
                ' Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnJouDesc = MyBase.Columns("JouDesc")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnBaseAmount = MyBase.Columns("BaseAmount")
                Me.columnBFBaseAmount = MyBase.Columns("BFBaseAmount")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their ordinal positions. The
                ' value array in AddLorvoVexFeeAccrualTrnHstRow is matched to those positions, so
                ' reordering columns here means reordering that array too.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqFeeType = New Global.System.Data.DataColumn("qFeeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnJouDesc = New Global.System.Data.DataColumn("JouDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouDesc)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnBaseAmount = New Global.System.Data.DataColumn("BaseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseAmount)
                Me.columnBFBaseAmount = New Global.System.Data.DataColumn("BFBaseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFBaseAmount)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmount)
                ' The final true makes this unique constraint the primary key, which Find relies
                ' on. For example, two rows for the same fund, date, fee type and currency cannot
                ' coexist even when their amounts differ.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnAccDate, Me.columnqFeeType, Me.columnqCurrencyCode}, true))
                ' All eleven columns reject DBNull, so every row needs a value for each column
                ' before it can be added.
                Me.columnqFundCode.AllowDBNull = false
                ' A string longer than its MaxLength is rejected on assignment. The limits here
                ' are 15 for fund code, 20 for fee type, 250 for description, 3 for currency code
                ' and 50 for KeyInBy.
                Me.columnqFundCode.MaxLength = 15
                Me.columnAccDate.AllowDBNull = false
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.MaxLength = 20
                Me.columnJouDesc.AllowDBNull = false
                Me.columnJouDesc.MaxLength = 250
                Me.columnqCurrencyCode.AllowDBNull = false
                ' With a limit of 3 characters, a currency code such as "ABCD" fails on
                ' assignment, while a 3-character code is accepted.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnBaseAmount.AllowDBNull = false
                Me.columnBFBaseAmount.AllowDBNull = false
                Me.columnAmount.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' The decimal and date columns carry no length limit, only the non-null rule, so
                ' any Decimal or Date value is accepted.
                Me.columnTaxAmount.AllowDBNull = false
            End Sub
            
        End Class
        
    End Class
    
End Namespace
