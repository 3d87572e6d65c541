' Defines a typed ADO.NET table of currency rows (a short cash flag, a three-character currency
' code, two decimal amounts and a text exchange rate), plus the row-event and XML-schema members
' of a second typed table of the same dataset. A new TBCashFlagItemDataTable builds its columns
' once in InitClass and keeps them in fields, while Clone and deserialization rebind those fields
' by column name through InitVars. Rows are always created through NewRowFromBuilder, so each row
' can be cast to the typed row class. Each row-change override lets the base DataTable raise its
' untyped event first, then raises the matching typed event. Each GetTypedTableSchema describes
' its table as a diffgram-carrying complex type and adds the dataset schema to the caller's schema
' set unless an equal-length schema there passes the byte walk.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexDailyTrialBalanceMstTBCheckDataTable
        Inherits TypedTableBase(Of LorvoVexDailyTrialBalanceMstTBCheckRow)
        
        ''' <summary>
        ''' Before the typed RowChanging event, the base call raises the untyped
        ''' DataTable.RowChanging event, so untyped listeners always see the change first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The typed event is raised only when handlers are attached. e.Row is cast, so every
            ' row in this table must be a LorvoVexDailyTrialBalanceMstTBCheckRow.
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowChanging(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted, first through the base untyped RowDeleted event,
        ''' then through the typed event carrying the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowDeleted(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a delete takes effect. Handlers get the typed row with e.Action set to
        ''' Delete, and the row's values can still be read at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowDeleting(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of only marking it
        ''' Deleted, so no pending delete is left behind for a later update. The row must belong to
        ''' this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal row As LorvoVexDailyTrialBalanceMstTBCheckRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called with the caller's schema set. It returns a complex type with a fixed namespace
        ''' attribute and a fixed table-type attribute, and as a side effect makes sure the
        ''' dataset's schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built on every call, only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema elements
            ' appear, including none, ahead of the data.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching schema is known
            ' and skips it otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value pins the namespace attribute to the dataset's own namespace, so the
            ' XML must carry that exact value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstTBCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing for the dataset's target namespace there is nothing to
            ' compare, and the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and reused as the reference
                    ' for every candidate in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so bytes from
                        ' a longer earlier schema cannot linger at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the byte walk. For example, with s1 at 1200
                        ' bytes and a candidate at 1180, the loop moves on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test. The walk stops when s1 is
                            ' exhausted or when the two bytes just read differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 was read to its end, the candidate is taken as already
                            ' present, and the type is returned without adding a second schema for
                            ' the namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, whether by the early
                    ' Return, a normal fall-through or an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate passed the byte walk. The
            ' dataset schema is then registered in the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBCashFlagItemDataTable
        Inherits TypedTableBase(Of TBCashFlagItemRow)
        
        ''' <summary>
        ''' The five column fields are filled by InitClass for a new table, and are looked up again
        ''' by name in InitVars after Clone or deserialization.
        ''' </summary>
        Private columnCashFlag As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnSCTBAmt As DataColumn
        
        Private columnFCTBAmt As DataColumn
        
        Private columnExRate As DataColumn
        
        ''' <summary>
        ''' The table name is set before the columns are built. BeginInit and EndInit bracket
        ''' InitClass so the column setup is applied as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBCashFlagItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but adds no columns, so the column
        ''' fields stay Nothing until InitVars runs. The method reads table.DataSet, so the source
        ''' table must belong to a dataset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values. Otherwise this table keeps following the dataset's settings.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, not by reference.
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
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' points the typed fields at them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFlagColumn() As DataColumn
            Get
                Return Me.columnCashFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCTBAmtColumn() As DataColumn
            Get
                Return Me.columnSCTBAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCTBAmtColumn() As DataColumn
            Get
                Return Me.columnFCTBAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExRateColumn() As DataColumn
            Get
                Return Me.columnExRate
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted that have not yet been accepted. Three rows
        ''' with one deleted still report 3 until AcceptChanges.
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
        ''' The indexed row is cast to the typed row class. An index outside 0 to Count minus 1
        ''' fails in the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBCashFlagItemRow
            Get
                Return CType(Me.Rows(index),TBCashFlagItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of DataTable's row events. They are raised by the On* overrides below
        ''' only when at least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowChanging As TBCashFlagItemRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowChanged As TBCashFlagItemRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowDeleting As TBCashFlagItemRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowDeleted As TBCashFlagItemRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewTBCashFlagItemRow on this table. A row created by another
        ''' table, or one already added, is rejected by Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTBCashFlagItemRow(ByVal row As TBCashFlagItemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one step, then returns it so the caller can keep a
        ''' reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTBCashFlagItemRow(ByVal CashFlag As Short, ByVal qCurrencyCode As String, ByVal SCTBAmt As Decimal, ByVal FCTBAmt As Decimal, ByVal ExRate As String) As TBCashFlagItemRow
            Dim rowTBCashFlagItemRow As TBCashFlagItemRow = CType(Me.NewRow,TBCashFlagItemRow)
            ' The array order must match the column order in InitClass: CashFlag, qCurrencyCode,
            ' SCTBAmt, FCTBAmt, ExRate. A Nothing currency code breaks the non-null rule, and a
            ' code longer than three characters breaks the MaxLength of 3.
            Dim columnValuesArray() As Object = New Object() {CashFlag, qCurrencyCode, SCTBAmt, FCTBAmt, ExRate}
            rowTBCashFlagItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBCashFlagItemRow)
            Return rowTBCashFlagItemRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into a new instance from CreateInstance. InitVars
        ''' then rebinds the clone's column fields, which would otherwise stay Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As TBCashFlagItemDataTable = CType(MyBase.Clone,TBCashFlagItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create a TBCashFlagItemDataTable rather than a plain
        ''' DataTable, so the cast in Clone succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TBCashFlagItemDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up columns by name. A column missing under that name leaves its field Nothing, and
        ''' the matching Column property then returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCashFlag = MyBase.Columns("CashFlag")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnSCTBAmt = MyBase.Columns("SCTBAmt")
            Me.columnFCTBAmt = MyBase.Columns("FCTBAmt")
            Me.columnExRate = MyBase.Columns("ExRate")
        End Sub
        
        ''' <summary>
        ''' Runs only from the public constructor. It creates the five columns in the order
        ''' AddTBCashFlagItemRow relies on, then applies their constraints.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCashFlag = New DataColumn("CashFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlag)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnSCTBAmt = New DataColumn("SCTBAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTBAmt)
            Me.columnFCTBAmt = New DataColumn("FCTBAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTBAmt)
            Me.columnExRate = New DataColumn("ExRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExRate)
            ' qCurrencyCode is the only column declared non-null, and it is capped at three
            ' characters. The other columns accept DBNull.
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            ' The two amounts and the rate are read-only, so changing them on a row already in the
            ' table throws a ReadOnlyException.
            Me.columnSCTBAmt.ReadOnly = true
            Me.columnFCTBAmt.ReadOnly = true
            Me.columnExRate.ReadOnly = true
            ' ExRate is stored as text rather than as a number, capped at 200 characters.
            Me.columnExRate.MaxLength = 200
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTBCashFlagItemRow() As TBCashFlagItemRow
            Return CType(Me.NewRow,TBCashFlagItemRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates goes through here, which is what makes the casts in Item,
        ''' NewTBCashFlagItemRow and the event overrides succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TBCashFlagItemRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates row
        ''' arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(TBCashFlagItemRow)
        End Function
        
        ''' <summary>
        ''' Raised after a change is committed to the row. The base untyped RowChanged event fires
        ''' before the typed one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBCashFlagItemRowChangedEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowChanged(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBCashFlagItemRowChangingEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowChanging(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBCashFlagItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowDeleted(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed Deleting event fires after the base untyped RowDeleting event, while the row
        ''' is still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBCashFlagItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowDeleting(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so it disappears from Count
        ''' immediately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTBCashFlagItemRow(ByVal row As TBCashFlagItemRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the schema method of the table above, differing only in the fixed
        ''' tableTypeName value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed value names this table's class, so XML carrying another table type's name
            ' does not match this schema.
            attribute2.FixedValue = "TBCashFlagItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same lookup, byte walk and add apply here, all against the same dataset schema
            ' as the method above.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream. The walk stops at the end
                            ' of s1 or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 returns the type without adding the schema
                            ' again to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when its namespace had no entry in xs or no candidate passed
            ' the byte walk.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
