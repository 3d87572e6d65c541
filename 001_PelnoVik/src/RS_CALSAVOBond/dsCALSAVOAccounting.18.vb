' Defines two typed tables in the accounting data set: a fee-accrual table whose columns, keys and
' null rules are set up in InitClass, and an spGenAdHocMJ table that defines no columns of its
' own. Both tables create their own row type through NewRowFromBuilder, so every row added or read
' is typed. Each one turns the base DataTable row callbacks into its own typed events. The
' fee-accrual table also publishes an XML schema type that registers the data set schema once per
' schema set. For spGenAdHocMJ, the constructors call BeginInit, InitClass and EndInit in that
' order, and Clone and deserialization call InitVars, which is empty here.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        
        ''' <summary>
        ''' Adds the 19 columns in a fixed order, which becomes their ordinal positions, so any
        ''' positional value array for this row must follow the same order. It then sets the key,
        ''' the lengths and the null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' EOMDate and qFundCode are added first; together they form the table's key at the
            ' constraint below.
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            ' Rates are stored as Double and fee amounts as Decimal, so arithmetic that mixes them
            ' converts between the two types.
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngFeePayDate = New Global.System.Data.DataColumn("MngFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayDate)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnTrusteeFeePayDate = New Global.System.Data.DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
            Me.columnPerfFee = New Global.System.Data.DataColumn("PerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnPerfFeePayDate = New Global.System.Data.DataColumn("PerfFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayDate)
            Me.columnPerfFeeTotalProfit = New Global.System.Data.DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTotalProfit)
            ' The three pay-flag columns are the only columns here that are never marked non-null,
            ' so code reading them must allow for DBNull.
            Me.columnMngFeePayFlag = New Global.System.Data.DataColumn("MngFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayFlag)
            Me.columnTrusteeFeePayFlag = New Global.System.Data.DataColumn("TrusteeFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayFlag)
            Me.columnPerfFeePayFlag = New Global.System.Data.DataColumn("PerfFeePayFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayFlag)
            ' The tax amounts are Decimal like the fee amounts, and each is later required to be
            ' non-null.
            Me.columnMngFeeTax = New Global.System.Data.DataColumn("MngFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeTax)
            Me.columnTrusteeFeeTax = New Global.System.Data.DataColumn("TrusteeFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeTax)
            Me.columnPerfFeeTax = New Global.System.Data.DataColumn("PerfFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTax)
            ' The final True makes this unique constraint the table's primary key, so Rows.Find
            ' takes a (date, fund code) pair. Adding a second row with the same month-end date and
            ' the same fund code throws a ConstraintException, while the same fund on a different
            ' date is accepted.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength is enforced when a value is set, so a fund code of 16 characters is
            ' rejected while one of 15 is accepted.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
            ' FundCurrency accepts at most three characters and may not be null.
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
            ' A read-only column can be filled while a row is still detached or being loaded, but
            ' changing it after the row is in the table throws a ReadOnlyException.
            Me.columnMngFeePayFlag.ReadOnly = true
            Me.columnMngFeePayFlag.MaxLength = 7
            Me.columnTrusteeFeePayFlag.ReadOnly = true
            Me.columnTrusteeFeePayFlag.MaxLength = 7
            Me.columnPerfFeePayFlag.ReadOnly = true
            Me.columnPerfFeePayFlag.MaxLength = 7
            ' Because every non-flag column is non-null and has no default, a fresh row added
            ' without setting all of them throws a NoNullAllowedException.
            Me.columnMngFeeTax.AllowDBNull = false
            Me.columnTrusteeFeeTax.AllowDBNull = false
            Me.columnPerfFeeTax.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow() As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            ' NewRow goes through NewRowFromBuilder below, so the cast always succeeds. The row
            ' stays detached until it is passed to Rows.Add.
            Return CType(Me.NewRow,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, including rows created while
            ' loading, which is why all rows are of the typed class.
            Return New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it builds typed row arrays, for example from
            ' Select.
            Return GetType(pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when a handler is
            ' attached, by checking the event's hidden backing delegate.
            MyBase.OnRowChanged(e)
            If (Not (Me.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanged(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the edit is applied, so an exception thrown by a handler
            ' propagates out of the edit that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChanging(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already in the Deleted state here, so handlers must read
            ' DataRowVersion.Original, because current values throw
            ' DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleted(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is still readable here, because deletion has not happened yet.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowDeleting(Me, New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent(CType(e.Row,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so a later adapter
            ' update sends no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set is created only to read its namespace and its serializable schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 and a MaxOccurs of Decimal.MaxValue let the XSD section appear any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram section must appear at least once, and MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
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
            ' Duplicate check: schemas already in the set under the same target namespace are
            ' compared byte for byte with the data set schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once into s1, and each candidate schema is
                    ' rewritten into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so a longer earlier schema cannot
                        ' leave bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the candidate without comparing any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first pair of unequal
                            ' bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned without adding the schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop and any exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or when no stored schema matched,
            ' so the data set schema is added here.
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
        Inherits Global.System.Data.TypedTableBase(Of spGenAdHocMJRow)
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, but it is empty for this table, so a new
        ''' instance starts with no columns.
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
        ''' Copies only table-level settings, not columns or rows. Case sensitivity, locale and
        ''' namespace are copied only where they differ from the owning data set's values, so the
        ''' table must belong to a data set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two distinct objects for the same culture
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
        
        ''' <summary>
        ''' The base class restores the serialized state, and InitVars then rebinds the column
        ''' fields, of which this table has none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in the Deleted state that are still pending.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGenAdHocMJRow
            Get
                ' Casts the row at the given position; an index outside the range 0 to Count minus
                ' 1 throws.
                Return CType(Me.Rows(index),spGenAdHocMJRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the overrides below, with the row already cast to
        ''' spGenAdHocMJRow.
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
            ' The row must have been created by this table and must not already be attached; a row
            ' from another table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGenAdHocMJRow() As spGenAdHocMJRow
            ' The value array is empty because the table defines no columns, so the new row is
            ' added without any values set.
            Dim rowspGenAdHocMJRow As spGenAdHocMJRow = CType(Me.NewRow,spGenAdHocMJRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspGenAdHocMJRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGenAdHocMJRow)
            Return rowspGenAdHocMJRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, so the cast holds, and
            ' InitVars then rebinds the copy's fields.
            Dim cln As spGenAdHocMJDataTable = CType(MyBase.Clone,spGenAdHocMJDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base Clone, so clones have the typed table class.
            Return New spGenAdHocMJDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because this table keeps no column fields to rebind after cloning or
        ''' deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so this table has no columns of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGenAdHocMJRow() As spGenAdHocMJRow
            ' Returns a detached typed row; pass it to AddspGenAdHocMJRow to put it in the table.
            Return CType(Me.NewRow,spGenAdHocMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row this table creates, including rows created while loading, an
            ' spGenAdHocMJRow.
            Return New spGenAdHocMJRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGenAdHocMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as the fee-accrual table: the base handler runs first, then the typed
            ' event is raised only if it has handlers.
            MyBase.OnRowChanged(e)
            If (Not (Me.spGenAdHocMJRowChangedEvent) Is Nothing) Then
                RaiseEvent spGenAdHocMJRowChanged(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, so a handler exception propagates out of the
            ' edit that caused it.
            MyBase.OnRowChanging(e)
            If (Not (Me.spGenAdHocMJRowChangingEvent) Is Nothing) Then
                RaiseEvent spGenAdHocMJRowChanging(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already marked Deleted here, so only its original values can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGenAdHocMJRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGenAdHocMJRowDeleted(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
