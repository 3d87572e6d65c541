' Defines two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The
' first table, a month-end fee accrual history, is shown from its column setup onward. InitClass
' builds its nineteen columns and a two-column primary key. NewRowFromBuilder makes every row the
' table creates a typed row, so the casts in NewRow wrappers and in the row-event overrides hold.
' GetTypedTableSchema gives the XML serializer a table schema and registers the dataset schema
' only once. The spGenAdHocMJ table uses the same constructor, clone and event plumbing, but its
' InitClass adds no columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        Inherits TypedTableBase(Of pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        
        ''' <summary>
        ''' Builds the columns in a fixed order, so ordinals and ItemArray positions follow this
        ''' order: EOMDate is ordinal 0 and PerfFeeTax is ordinal 18. Each DataColumn is stored in
        ''' its field before it is added, so the field and the Columns collection hold the same
        ''' object. Nullability, lengths and read-only flags are set after all columns exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEOMDate = New DataColumn("EOMDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFundCurrency)
            ' The rate columns are Double while the fee amount columns are Decimal, so any
            ' calculation that multiplies a rate by an amount needs an explicit conversion between
            ' the two types.
            Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMngFeeRate)
            Me.columnMngFee = New DataColumn("MngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMngFee)
            Me.columnMngFeePayDate = New DataColumn("MngFeePayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMngFeePayDate)
            Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrusteeFee)
            Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnTrusteeFeePayDate = New DataColumn("TrusteeFeePayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrusteeFeePayDate)
            Me.columnPerfFee = New DataColumn("PerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPerfFeeRate)
            Me.columnPerfFeePayDate = New DataColumn("PerfFeePayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPerfFeePayDate)
            Me.columnPerfFeeTotalProfit = New DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPerfFeeTotalProfit)
            Me.columnMngFeePayFlag = New DataColumn("MngFeePayFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMngFeePayFlag)
            Me.columnTrusteeFeePayFlag = New DataColumn("TrusteeFeePayFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrusteeFeePayFlag)
            Me.columnPerfFeePayFlag = New DataColumn("PerfFeePayFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPerfFeePayFlag)
            Me.columnMngFeeTax = New DataColumn("MngFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMngFeeTax)
            Me.columnTrusteeFeeTax = New DataColumn("TrusteeFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTrusteeFeeTax)
            Me.columnPerfFeeTax = New DataColumn("PerfFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPerfFeeTax)
            ' The final True argument makes this constraint the table's primary key over EOMDate
            ' plus qFundCode. Adding a second row with the same month-end date and the same fund
            ' code throws a ConstraintException, and Rows.Find needs both values in that order.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            ' Primary key columns must be non-null. A row added without these values fails with
            ' NoNullAllowedException.
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' A qFundCode longer than 15 characters, or a FundCurrency longer than 3, is rejected
            ' with an ArgumentException when it is assigned.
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
            ' The three pay-flag columns are read-only and nullable. A value can be set while a
            ' row is still detached or while the table loads data. Changing it on a row already in
            ' the table throws ReadOnlyException, and values are limited to 7 characters.
            Me.columnMngFeePayFlag.ReadOnly = true
            Me.columnMngFeePayFlag.MaxLength = 7
            Me.columnTrusteeFeePayFlag.ReadOnly = true
            Me.columnTrusteeFeePayFlag.MaxLength = 7
            Me.columnPerfFeePayFlag.ReadOnly = true
            Me.columnPerfFeePayFlag.MaxLength = 7
            ' The tax amounts are required like the other fee columns. Their default is DBNull, so
            ' a row must have all three set before Rows.Add accepts it.
            Me.columnMngFeeTax.AllowDBNull = false
            Me.columnTrusteeFeeTax.AllowDBNull = false
            Me.columnPerfFeeTax.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The cast is valid because NewRowFromBuilder below builds every row as this typed row.
        ''' The row stays detached until it is added to Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow() As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            Return CType(Me.NewRow,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it creates a row, for example through NewRow, Fill or
        ''' Load. That is what makes each row in the table a
        ''' pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class it holds, and must agree with the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the plain RowChanged event fires before the typed event.
        ''' The typed event carries the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanged(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a handler of either the base
        ''' or the typed event stops the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanging(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. The row is passed in its Deleted state, so reading
        ''' its current values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted. No delete is then
        ''' left pending for a later adapter update, unlike calling Delete on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as the XML schema provider for this table type. It describes the table as any
        ''' number of XML Schema elements followed by one required diffgram element. It fixes
        ''' attributes naming the dataset namespace and this table's type name, and adds the dataset
        ''' schema to xs unless an identical one is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset is created only to read its Namespace and its serializable schema. No
            ' data from any other instance is used.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear zero or more
            ' times without an upper limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part must appear at least once. Lax processing validates its content
            ' only where a matching schema is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already holds schemas for the dataset's
            ' target namespace. Otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1. Each candidate is rewritten into
                    ' s2 after SetLength(0) clears the previous candidate's bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass while they agree. For two
                            ' 100-byte schemas that first differ at the 40th byte, the loop stops
                            ' with s1.Position at 40, which is less than 100, so that candidate is
                            ' skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched.
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so returning here
                                ' avoids adding it to xs a second time.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema is registered for the namespace, or when none of those
            ' registered matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGenAdHocMJDataTable
        Inherits TypedTableBase(Of spGenAdHocMJRow)
        
        ''' <summary>
        ''' The table name is set before initialization. BeginInit and EndInit wrap InitClass so
        ''' that schema changes made there are applied as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGenAdHocMJ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table settings, not columns or rows. CaseSensitive, Locale and Namespace are
        ''' taken over only when they differ from the source's DataSet, so values the source
        ''' inherited stay inherited here. The source table must belong to a DataSet, because with
        ''' DataSet Nothing these comparisons throw NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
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
        ''' The base constructor restores the serialized schema and rows, and InitVars then rebinds
        ''' column fields. This table has no column fields, so InitVars does nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(False) hides it from designer property grids.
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
        ''' Casts the untyped row from Rows. An index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGenAdHocMJRow
            Get
                Return CType(Me.Rows(index),spGenAdHocMJRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the On* overrides below, each after the matching base
        ''' handler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowChanging As spGenAdHocMJRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowChanged As spGenAdHocMJRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowDeleting As spGenAdHocMJRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGenAdHocMJRowDeleted As spGenAdHocMJRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's NewspGenAdHocMJRow. Adding a row that already
        ''' belongs to another table throws an ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGenAdHocMJRow(ByVal row As spGenAdHocMJRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The zero-length value array matches the zero columns InitClass defines, so the new row
        ''' carries no values before it is added and returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGenAdHocMJRow() As spGenAdHocMJRow
            Dim rowspGenAdHocMJRow As spGenAdHocMJRow = CType(Me.NewRow,spGenAdHocMJRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspGenAdHocMJRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGenAdHocMJRow)
            Return rowspGenAdHocMJRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance, which
        ''' makes the cast valid. InitVars then rebinds the clone's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spGenAdHocMJDataTable = CType(MyBase.Clone,spGenAdHocMJDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so that copies keep this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spGenAdHocMJDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' No columns are added here, so rows of this table hold no field values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below creates spGenAdHocMJRow instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGenAdHocMJRow() As spGenAdHocMJRow
            Return CType(Me.NewRow,spGenAdHocMJRow)
        End Function
        
        ''' <summary>
        ''' Called by DataTable for every row it creates, which keeps all rows in this table typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGenAdHocMJRow(builder)
        End Function
        
        ''' <summary>
        ''' Must match the type built in NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGenAdHocMJRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged handlers run before the typed event is raised.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spGenAdHocMJRowChanged(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' A handler of either event can throw to cancel the pending change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spGenAdHocMJRowChanging(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row passed here is already in the Deleted state, so its current values cannot be
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spGenAdHocMJRowDeleted(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
