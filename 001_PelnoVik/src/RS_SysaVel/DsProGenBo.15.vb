' Defines typed DataTable classes nested in the DsProGenBo DataSet. One holds limit percentage
' rows keyed by the pair (ABFCorpEvent, LimitType), and the other holds trial balance rows with
' seven columns. Each table keeps its DataColumn objects in private fields: InitClass creates them
' on construction, and InitVars looks them up by name after deserialization or cloning. Typed row
' accessors cast the base rows, which is valid because NewRowFromBuilder creates typed rows. Row
' change overrides pass the base events on as typed events, and the schema provider adds the
' DataSet's schema to a schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pGetLimitPercentageDataTable
        Inherits TypedTableBase(Of pGetLimitPercentageRow)
        
        ''' <summary>
        ''' Deserialization constructor: the base constructor rebuilds the columns and rows from the
        ''' serialized data, but the typed column fields stay Nothing until InitVars finds them by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field, so it gives Nothing until InitClass or
        ''' InitVars has assigned that field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ABFCorpEventColumn() As DataColumn
            Get
                Return Me.columnABFCorpEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitPercentageColumn() As DataColumn
            Get
                Return Me.columnLimitPercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitTypeColumn() As DataColumn
            Get
                Return Me.columnLimitType
            End Get
        End Property
        
        ''' <summary>
        ''' Count is Rows.Count. Browsable(false) keeps it out of property grids.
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
        ''' The index goes straight to Rows, so an out-of-range index throws there. The cast works
        ''' because NewRowFromBuilder makes every row of this table a pGetLimitPercentageRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetLimitPercentageRow
            Get
                Return CType(Me.Rows(index),pGetLimitPercentageRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row made by this table's NewRow. Rows.Add rejects a row that already belongs to a
        ''' table, and it raises a ConstraintException when the (ABFCorpEvent, LimitType) pair is
        ''' already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetLimitPercentageRow(ByVal row As pGetLimitPercentageRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The argument order must follow the column
        ''' order that InitClass sets up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetLimitPercentageRow(ByVal ABFCorpEvent As String, ByVal LimitPercentage As Double, ByVal LimitType As String) As pGetLimitPercentageRow
            Dim rowpGetLimitPercentageRow As pGetLimitPercentageRow = CType(Me.NewRow,pGetLimitPercentageRow)
            ' ItemArray assigns by position, following the order in which InitClass added the
            ' columns. For example, ("E1", 12.5, "MAX") sets ABFCorpEvent="E1",
            ' LimitPercentage=12.5 and LimitType="MAX". A second call with "E1" and "MAX" fails
            ' the key constraint and adds nothing.
            Dim columnValuesArray() As Object = New Object() {ABFCorpEvent, LimitPercentage, LimitType}
            rowpGetLimitPercentageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetLimitPercentageRow)
            Return rowpGetLimitPercentageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByABFCorpEventLimitType(ByVal ABFCorpEvent As String, ByVal LimitType As String) As pGetLimitPercentageRow
            ' Rows.Find searches the primary key set up by Constraint1. The values must be given
            ' in key column order, ABFCorpEvent then LimitType. When no row matches, the cast
            ' gives Nothing.
            Return CType(Me.Rows.Find(New Object() {ABFCorpEvent, LimitType}),pGetLimitPercentageRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
        ''' points the copy's column fields at the columns found by name in the copy's own Columns
        ''' collection, so its typed accessors use the copy's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As pGetLimitPercentageDataTable = CType(MyBase.Clone,pGetLimitPercentageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base copy operations call this so that copies are this typed class instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New pGetLimitPercentageDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. The names must match those used in InitClass exactly,
        ''' because a name that isn't found leaves its field Nothing and the typed accessors then
        ''' fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnABFCorpEvent = MyBase.Columns("ABFCorpEvent")
            Me.columnLimitPercentage = MyBase.Columns("LimitPercentage")
            Me.columnLimitType = MyBase.Columns("LimitType")
        End Sub
        
        ''' <summary>
        ''' Defines the table's schema. The order of the Columns.Add calls fixes the positions that
        ''' ItemArray uses, and the three columns are required, so every row needs a value in each
        ''' of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnABFCorpEvent = New DataColumn("ABFCorpEvent", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABFCorpEvent)
            Me.columnLimitPercentage = New DataColumn("LimitPercentage", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitPercentage)
            Me.columnLimitType = New DataColumn("LimitType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitType)
            ' The True argument makes this unique constraint the table's primary key, and
            ' FindByABFCorpEventLimitType depends on that. No two rows may share the same
            ' ABFCorpEvent together with LimitType.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnABFCorpEvent, Me.columnLimitType}, true))
            Me.columnABFCorpEvent.AllowDBNull = false
            ' Limits ABFCorpEvent to 5 characters, and the line below LimitType further down gets
            ' 10. A longer string is rejected when it is assigned to the row.
            Me.columnABFCorpEvent.MaxLength = 5
            Me.columnLimitPercentage.AllowDBNull = false
            Me.columnLimitType.AllowDBNull = false
            Me.columnLimitType.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that is not yet in Rows or checked against the key. Fill it, then
        ''' pass it to AddpGetLimitPercentageRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetLimitPercentageRow() As pGetLimitPercentageRow
            Return CType(Me.NewRow,pGetLimitPercentageRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates goes through here, which is why the casts to
        ''' pGetLimitPercentageRow elsewhere in the class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pGetLimitPercentageRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which class its rows are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pGetLimitPercentageRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged handlers see the change before typed
        ''' ones. The Event field is the delegate behind the typed event and is Nothing when no
        ''' handler is attached, so no event arguments are built then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pGetLimitPercentageRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetLimitPercentageRowChanged(Me, New pGetLimitPercentageRowChangeEvent(CType(e.Row,pGetLimitPercentageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised while the change is still pending, before it is applied to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetLimitPercentageRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetLimitPercentageRowChanging(Me, New pGetLimitPercentageRowChangeEvent(CType(e.Row,pGetLimitPercentageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for a row that has just been marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetLimitPercentageRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetLimitPercentageRowDeleted(Me, New pGetLimitPercentageRowChangeEvent(CType(e.Row,pGetLimitPercentageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before the deletion is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetLimitPercentageRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetLimitPercentageRowDeleting(Me, New pGetLimitPercentageRowChangeEvent(CType(e.Row,pGetLimitPercentageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetLimitPercentageRow(ByVal row As pGetLimitPercentageRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It is a sequence of one optional, repeatable
        ''' element from the XML Schema namespace followed by at least one element from the diffgram
        ''' namespace, plus fixed attributes that give the DataSet namespace and the table type
        ''' name. The DataSet's schema is also put into xs, unless xs already holds one that is
        ''' byte-for-byte identical.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "pGetLimitPercentageDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace can be duplicates. Each candidate is
            ' written to s2 and compared with the DataSet schema in s1, first by length and then
            ' byte by byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each candidate is written, so bytes from the previous
                        ' candidate cannot remain in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first differing byte. For example, with two 100-byte schemas that
                            ' first differ at byte 40, the loop stops with Position 41, which is
                            ' not 100, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position at the end means every byte matched. An identical schema is
                            ' therefore already in xs, and it is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are closed on every exit
                    ' path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs has the namespace or none of them matched. The DataSet
            ' schema is added so that the type refers to a schema that exists in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexDailyTrialBalanceMstGenerateTBDataTable
        Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGenerateTBRow)
        
        ''' <summary>
        ''' These fields cache the seven columns so the typed accessors don't look them up by name
        ''' each time.
        ''' </summary>
        Private columnTBDate As DataColumn
        
        Private columnGLCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnShortGL As DataColumn
        
        Private columnDebitAmt As DataColumn
        
        Private columnCreditAmt As DataColumn
        
        ''' <summary>
        ''' Names the table and builds its schema. BeginInit and EndInit wrap InitClass so the
        ''' column and constraint setup is completed as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexDailyTrialBalanceMstGenerateTB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table, but creates no columns, so the column
        ''' fields stay Nothing until InitVars runs. table.DataSet must not be Nothing, because the
        ''' comparisons below read from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so values it inherited keep following whatever DataSet this
            ' table joins. Locales are compared by culture name.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Same as the other deserialization constructor: the base constructor restores the
        ''' columns, and InitVars binds the fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The accessors return the cached column fields, so they give Nothing before InitClass or
        ''' InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBDateColumn() As DataColumn
            Get
                Return Me.columnTBDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property ShortGLColumn() As DataColumn
            Get
                Return Me.columnShortGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitAmtColumn() As DataColumn
            Get
                Return Me.columnDebitAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreditAmtColumn() As DataColumn
            Get
                Return Me.columnCreditAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Count is Rows.Count, hidden from property grids.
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
        ''' The cast depends on this table creating its rows as
        ''' pLorvoVexDailyTrialBalanceMstGenerateTBRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGenerateTBRow
            Get
                Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Get
        End Property
        
        ''' <summary>
        ''' A typed event raised while a row change is still pending. Handlers receive the typed row
        ''' and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowChanging As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
