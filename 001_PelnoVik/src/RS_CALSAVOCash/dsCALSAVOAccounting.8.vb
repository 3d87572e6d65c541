' Defines typed table classes for a DataSet: one holds month-end fee accrual rows keyed on EOMDate
' plus qFundCode, and one has no columns. For both tables, creating a row goes NewRow, then the
' overridden NewRowFromBuilder, which makes the typed row class, so the typed accessors can cast
' rows safely. Each base DataTable row notification is forwarded and then raised again as a typed
' event carrying the typed row. GetTypedTableSchema supplies the XML schema for serialization and
' adds the dataset schema to the caller's set unless a byte-identical copy is already there.
Imports System.Runtime.Serialization

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        Inherits TypedTableBase(Of pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        
        ''' <summary>
        ''' Builds the schema in three steps: it creates and adds every column, then the key
        ''' constraint, then the per-column rules. The order of the Columns.Add calls fixes each
        ''' column's ItemArray position; for example, EOMDate is index 0 and PerfFeeTax is index 18.
        ''' The constraint must come after the columns, because a UniqueConstraint can only refer to
        ''' columns that already belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            ' Fee rates are stored as Double while fee, profit and tax amounts use Decimal, so
            ' code that mixes a rate with an amount needs an explicit conversion.
            Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnMngFee = New DataColumn("MngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngFeePayDate = New DataColumn("MngFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayDate)
            Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnTrusteeFeePayDate = New DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
            Me.columnPerfFee = New DataColumn("PerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnPerfFeePayDate = New DataColumn("PerfFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayDate)
            Me.columnPerfFeeTotalProfit = New DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTotalProfit)
            Me.columnMngFeePayFlag = New DataColumn("MngFeePayFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayFlag)
            Me.columnTrusteeFeePayFlag = New DataColumn("TrusteeFeePayFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayFlag)
            Me.columnPerfFeePayFlag = New DataColumn("PerfFeePayFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayFlag)
            Me.columnMngFeeTax = New DataColumn("MngFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeTax)
            Me.columnTrusteeFeeTax = New DataColumn("TrusteeFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeTax)
            Me.columnPerfFeeTax = New DataColumn("PerfFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTax)
            ' The final True makes this unique constraint the table's primary key. Two rows
            ' sharing both the same EOMDate and the same qFundCode raise a ConstraintException
            ' while constraints are enforced. A row with the same fund code but a different
            ' month-end date is accepted.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            ' Primary key columns cannot hold DBNull, so both key parts must be set before a row
            ' is added.
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' A string longer than MaxLength is rejected when assigned. For example, a
            ' 16-character fund code fails here, and a 4-character currency fails on the next
            ' column.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnMngFeeRate.AllowDBNull = false
            Me.columnMngFee.AllowDBNull = false
            Me.columnMngFeePayDate.AllowDBNull = false
            Me.columnTrusteeFee.AllowDBNull = false
            Me.columnTrusteeFeeRate.AllowDBNull = false
            Me.columnTrusteeFeePayDate.AllowDBNull = false
            Me.columnPerfFee.AllowDBNull = false
            Me.columnPerfFeeRate.AllowDBNull = false
            Me.columnPerfFeePayDate.AllowDBNull = false
            Me.columnPerfFeeTotalProfit.AllowDBNull = false
            ' The three pay-flag columns are read-only and, unlike the other columns, may be
            ' DBNull. Their values can be supplied while the row is built or loaded, but once the
            ' row is in the table, assigning them raises a ReadOnlyException.
            Me.columnMngFeePayFlag.ReadOnly = true
            Me.columnMngFeePayFlag.MaxLength = 7
            Me.columnTrusteeFeePayFlag.ReadOnly = true
            Me.columnTrusteeFeePayFlag.MaxLength = 7
            Me.columnPerfFeePayFlag.ReadOnly = true
            Me.columnPerfFeePayFlag.MaxLength = 7
            ' The three tax amounts are required like the fees, so a filled row always carries a
            ' value for each of them.
            Me.columnMngFeeTax.AllowDBNull = false
            Me.columnTrusteeFeeTax.AllowDBNull = false
            Me.columnPerfFeeTax.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It is not in Rows until the
        ''' caller adds it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow() As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            ' The cast cannot fail, because the base NewRow builds its row through the
            ' NewRowFromBuilder override below.
            Return CType(Me.NewRow,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        ''' <summary>
        ''' Hook used by the base DataTable whenever it needs a row object. Returning the typed
        ''' class here is what makes every row in this table a typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it creates typed row arrays, for example
        ''' from Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before the
        ''' typed event does. The cast on e.Row holds because NewRowFromBuilder creates only typed
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanged(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards the before-change notification with the same action value, so typed subscribers
        ''' can inspect the pending row state before it is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanging(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted. The row's current values are no longer
        ''' readable at this point, only its original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values can still be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely, unlike marking it deleted. No
        ''' Deleted state remains, so a later update against a data source will not see this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for the table: a sequence of any number of XML Schema
        ''' elements, then one diffgram element, plus fixed attributes for the dataset namespace and
        ''' this table's type name. It then makes sure the whole dataset schema is in xs exactly
        ''' once, and returns the same type whether or not it added anything.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsCALSAVOAccounting instance is created only to obtain its namespace and
            ' serializable schema. No data is read from it.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' Setting MaxOccurs to Decimal.MaxValue means unbounded, and MinOccurs 0 lets the
            ' inline schema be absent. Lax processing validates content only when a matching
            ' definition is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required, since MinOccurs is 1 and MaxOccurs keeps
            ' its default of 1. The diffgram carries the row data along with its row states.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values force a serialized instance to name this dataset's namespace
            ' and this table type. A consumer can therefore map the XML back to this class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is serialized into s1, and each schema already registered under
            ' the same target namespace is serialized into s2. The two streams are then compared
            ' to detect an existing identical copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so its length reflects
                        ' only the schema currently being compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte-by-byte
                        ' comparison runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until they reach the end or find a
                            ' differing byte. Each ReadByte advances the position, so after a
                            ' mismatch at the 10th byte s1.Position is 10, short of the length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. For example, with
                            ' two 500-byte schemas s1.Position is 500, the copy is already in xs,
                            ' and the method returns without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in the Finally block, so they are released even on
                    ' the early Return out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema with this namespace or when no registered schema
            ' matched byte for byte; the dataset schema is added only in those cases.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGenAdHocMJDataTable
        Inherits TypedTableBase(Of spGenAdHocMJRow)
        
        ''' <summary>
        ''' Names the table and runs InitClass between BeginInit and EndInit. InitClass adds
        ''' nothing, so the new table has no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGenAdHocMJ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing untyped table. The table must belong to a DataSet,
        ''' because table.DataSet is read without a null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. Otherwise this table keeps following the DataSet's values. Locales are
            ' compared by their culture names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' Restores the table from serialized data through the base class, then calls InitVars so
        ''' any column fields are rebound to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows currently marked deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGenAdHocMJRow
            Get
                ' Typed indexer over Rows. An index outside 0 to Count minus 1 throws like the
                ' underlying collection.
                Return CType(Me.Rows(index),spGenAdHocMJRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the overrides further down, each right after
        ''' the matching base notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowChanging As spGenAdHocMJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowChanged As spGenAdHocMJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowDeleting As spGenAdHocMJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowDeleted As spGenAdHocMJRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGenAdHocMJRow(ByVal row As spGenAdHocMJRow)
            ' The row must come from this table's NewRow and must not already be in a table, or
            ' the row collection rejects it.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGenAdHocMJRow() As spGenAdHocMJRow
            ' Creates a new row, assigns it an empty value array, adds it to the table and returns
            ' it.
            Dim rowspGenAdHocMJRow As spGenAdHocMJRow = CType(Me.NewRow,spGenAdHocMJRow)
            ' The value array is empty because the table has no columns, so there are no values to
            ' pass.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspGenAdHocMJRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGenAdHocMJRow)
            Return rowspGenAdHocMJRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance, which is why the cast to the
            ' typed class succeeds. InitVars then rebinds the copy's column fields.
            Dim cln As spGenAdHocMJDataTable = CType(MyBase.Clone,spGenAdHocMJDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base class wherever it needs a new instance of this table, such as in
            ' Clone, so that the copy keeps the typed class.
            Return New spGenAdHocMJDataTable()
        End Function
        
        ''' <summary>
        ''' Has nothing to rebind because this table declares no column fields. Clone and the
        ''' serialization constructor still call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns, so rows of this table carry no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGenAdHocMJRow() As spGenAdHocMJRow
            ' Returns a detached typed row. It stays outside the table until it is passed to
            ' AddspGenAdHocMJRow.
            Return CType(Me.NewRow,spGenAdHocMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes the base NewRow produce spGenAdHocMJRow, so the casts in Item,
            ' NewspGenAdHocMJRow and the event overrides hold.
            Return New spGenAdHocMJRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Row type the base class uses when it creates typed row arrays.
            Return GetType(spGenAdHocMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Runs the base handler first, then raises the typed Changed event with the same
            ' action.
            RaiseEvent spGenAdHocMJRowChanged(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Typed counterpart of RowChanging, raised after the base handler with the row whose
            ' change is pending.
            RaiseEvent spGenAdHocMJRowChanging(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after the base RowDeleted handler, while the row is in the Deleted state and
            ' its current values can no longer be read.
            RaiseEvent spGenAdHocMJRowDeleted(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
