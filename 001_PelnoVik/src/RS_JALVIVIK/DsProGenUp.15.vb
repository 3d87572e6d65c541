' Defines two typed tables inside the DsProGenUp DataSet. The first is keyed by journal group and
' pricing column name and carries a credit GL code and a report group ID. The second is keyed by
' valuation date and fund code and carries a buy price. Rows are created through NewRow, which
' calls NewRowFromBuilder so that every row is a typed row. The Add overloads fill a row's
' ItemArray in column order and append it, and the FindBy methods look a row up by its two-column
' key. Clone and deserialization rebuild the cached column fields by name through InitVars, and
' row-change notifications are forwarded to typed events only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetTaxAllowedExpListDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetTaxAllowedExpListRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base DataTable has finished its own deletion
        ''' handling, carrying the typed row and the action taken.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetTaxAllowedExpListRowDeleted As GetTaxAllowedExpListRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that was already built, normally one from NewGetTaxAllowedExpListRow. The
        ''' row must come from this table and must not be attached yet. A duplicate JournalGrp and
        ''' UPricingColName pair breaks Constraint1 and causes an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGetTaxAllowedExpListRow(ByVal row As GetTaxAllowedExpListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGetTaxAllowedExpListRow(ByVal JournalGrp As String, ByVal UPricingColName As String, ByVal CreditGLCode As String, ByVal qRptGrp2ID As String) As GetTaxAllowedExpListRow
            ' NewRow goes through NewRowFromBuilder, so the row is always a
            ' GetTaxAllowedExpListRow and this cast holds.
            Dim rowGetTaxAllowedExpListRow As GetTaxAllowedExpListRow = CType(Me.NewRow,GetTaxAllowedExpListRow)
            ' The order must match the column order set up in InitClass: JournalGrp,
            ' UPricingColName, CreditGLCode, then qRptGrp2ID. A Nothing key value ends up as a
            ' null in a column that forbids nulls, so the add fails. A too-long string fails the
            ' MaxLength check; for example, JournalGrp "ABCD" has 4 characters against a limit of
            ' 3.
            Dim columnValuesArray() As Object = New Object() {JournalGrp, UPricingColName, CreditGLCode, qRptGrp2ID}
            rowGetTaxAllowedExpListRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key. With two calls that both pass ("A01", "Price"), the
            ' second call throws and that row is not added.
            Me.Rows.Add(rowGetTaxAllowedExpListRow)
            Return rowGetTaxAllowedExpListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByJournalGrpUPricingColName(ByVal JournalGrp As String, ByVal UPricingColName As String) As GetTaxAllowedExpListRow
            ' The key values are matched against the primary key columns in the order JournalGrp,
            ' UPricingColName. When no row matches, the result is Nothing.
            Return CType(Me.Rows.Find(New Object() {JournalGrp, UPricingColName}),GetTaxAllowedExpListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, so this cast succeeds. The
            ' copy gets the columns but not the cached column fields, and InitVars fills those in
            ' by name.
            Dim cln As GetTaxAllowedExpListDataTable = CType(MyBase.Clone,GetTaxAllowedExpListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetTaxAllowedExpListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, so a renamed or missing column leaves its field as
            ' Nothing instead of raising an error here.
            Me.columnJournalGrp = MyBase.Columns("JournalGrp")
            Me.columnUPricingColName = MyBase.Columns("UPricingColName")
            Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
            Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order is what the Add overload's value
            ' array depends on.
            Me.columnJournalGrp = New Global.System.Data.DataColumn("JournalGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalGrp)
            Me.columnUPricingColName = New Global.System.Data.DataColumn("UPricingColName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPricingColName)
            Me.columnCreditGLCode = New Global.System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditGLCode)
            Me.columnqRptGrp2ID = New Global.System.Data.DataColumn("qRptGrp2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp2ID)
            ' The final True makes JournalGrp plus UPricingColName the primary key, which
            ' Rows.Find in FindByJournalGrpUPricingColName depends on. The constraint can only be
            ' built once both columns are already in the table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJournalGrp, Me.columnUPricingColName}, true))
            ' The key columns refuse nulls. Every column limits string length: 3, 30, 6 and 10
            ' characters respectively.
            Me.columnJournalGrp.AllowDBNull = false
            Me.columnJournalGrp.MaxLength = 3
            Me.columnUPricingColName.AllowDBNull = false
            Me.columnUPricingColName.MaxLength = 30
            Me.columnCreditGLCode.MaxLength = 6
            Me.columnqRptGrp2ID.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGetTaxAllowedExpListRow() As GetTaxAllowedExpListRow
            ' The row returned is detached. It belongs to no row collection until it is passed to
            ' AddGetTaxAllowedExpListRow.
            Return CType(Me.NewRow,GetTaxAllowedExpListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this whenever it needs a row instance, which is what makes
            ' all the typed casts in this class valid.
            Return New GetTaxAllowedExpListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetTaxAllowedExpListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so subscribers to the untyped RowChanged event run before
            ' the typed event does. The Nothing check on the backing delegate skips building event
            ' arguments when no one is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.GetTaxAllowedExpListRowChangedEvent) Is Nothing) Then
                RaiseEvent GetTaxAllowedExpListRowChanged(Me, New GetTaxAllowedExpListRowChangeEvent(CType(e.Row,GetTaxAllowedExpListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied. The base call raises the untyped RowChanging
            ' event before the typed handlers run.
            MyBase.OnRowChanging(e)
            If (Not (Me.GetTaxAllowedExpListRowChangingEvent) Is Nothing) Then
                RaiseEvent GetTaxAllowedExpListRowChanging(Me, New GetTaxAllowedExpListRowChangeEvent(CType(e.Row,GetTaxAllowedExpListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after the row has been marked deleted. The typed event is raised only when a
            ' handler is attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetTaxAllowedExpListRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetTaxAllowedExpListRowDeleted(Me, New GetTaxAllowedExpListRowChangeEvent(CType(e.Row,GetTaxAllowedExpListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the deletion takes effect, and follows the same pattern of untyped
            ' event first, then typed.
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetTaxAllowedExpListRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetTaxAllowedExpListRowDeleting(Me, New GetTaxAllowedExpListRowChangeEvent(CType(e.Row,GetTaxAllowedExpListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGetTaxAllowedExpListRow(ByVal row As GetTaxAllowedExpListRow)
            ' Rows.Remove takes the row out of the collection entirely. This differs from Delete,
            ' which only marks the row as deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that XmlSchemaProviderAttribute asks for. It declares a
            ' sequence of lax wildcards and two fixed attributes that name the DataSet namespace
            ' and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenUp is used here only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded occurrence count. Zero or more elements
            ' from the XML Schema namespace are allowed, followed by at least one element from the
            ' DataSet diffgram namespace.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetTaxAllowedExpListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema is added to the set only if no byte-identical schema already exists for the
            ' same target namespace. If the namespace is absent, the method goes straight to the
            ' add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and then compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2 so that each candidate is written from an empty
                        ' stream and the previous candidate's bytes do not linger.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte-by-byte pass whenever the sizes
                        ' differ.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time, and the loop stops at the
                            ' first mismatch. For example, with two 500-byte schemas that differ
                            ' at the 121st byte, s1 stops short of 500 and this candidate is
                            ' rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The set already
                            ' holds this schema, so the type is returned without adding a second
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams both on the early return above and if
                    ' writing a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including the case where the namespace
            ' has schemas but none of them match.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAUPricingTrnGetFundPricesDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetFundPricesRow)
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass so that the columns and constraints are set up as
        ''' one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAAUPricingTrnGetFundPrices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows. The
        ''' table must belong to a DataSet, because table.DataSet is read without a Nothing check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's DataSet. Otherwise this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by reference.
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
        ''' Serialization constructor. The base restores the columns and data, and InitVars then
        ''' rebinds the cached column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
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
        Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Equal to Rows.Count at the time of reading. Browsable(False) keeps it out of designer
        ''' property grids.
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
        ''' Indexing goes straight through Rows, so an index outside 0 to Count - 1 throws. The cast
        ''' holds because rows are created by the typed builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetFundPricesRow
            Get
                Return CType(Me.Rows(index),pBoAAAUPricingTrnGetFundPricesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpBoAAAUPricingTrnGetFundPricesRow(ByVal row As pBoAAAUPricingTrnGetFundPricesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The value order must be qValDate, qFundCode, BuyPrice, which is the column order that
        ''' ItemArray expects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpBoAAAUPricingTrnGetFundPricesRow(ByVal qValDate As Date, ByVal qFundCode As String, ByVal BuyPrice As Decimal) As pBoAAAUPricingTrnGetFundPricesRow
            Dim rowpBoAAAUPricingTrnGetFundPricesRow As pBoAAAUPricingTrnGetFundPricesRow = CType(Me.NewRow,pBoAAAUPricingTrnGetFundPricesRow)
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, BuyPrice}
            rowpBoAAAUPricingTrnGetFundPricesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoAAAUPricingTrnGetFundPricesRow)
            Return rowpBoAAAUPricingTrnGetFundPricesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find matches the given date and fund code against the table's primary key columns
        ''' in that order. It returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqValDateqFundCode(ByVal qValDate As Date, ByVal qFundCode As String) As pBoAAAUPricingTrnGetFundPricesRow
            Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode}),pBoAAAUPricingTrnGetFundPricesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, and InitVars then points the
            ' copy's column fields at its own columns.
            Dim cln As pBoAAAUPricingTrnGetFundPricesDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnGetFundPricesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAAUPricingTrnGetFundPricesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinds the cached fields by column name after a clone or after deserialization. A
            ' missing name leaves its field as Nothing.
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
        End Sub
        
    End Class
    
End Class
End Namespace
