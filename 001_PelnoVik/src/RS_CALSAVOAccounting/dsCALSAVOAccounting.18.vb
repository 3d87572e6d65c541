' Defines two typed tables nested in the dsCALSAVOAccounting data set. The wrap-fee accrual
' history table builds its columns in InitClass and caches them in fields through InitVars. It
' adds rows either whole or from a 21-value parameter list, and finds rows by the composite key of
' EOMDate and qFundCode. Each On-row override runs the base handler and then raises a typed event
' that carries the typed row. GetTypedTableSchema describes the table for XML serialization and
' adds the data set schema to the caller's schema set unless a byte-identical copy is already
' there; the auto wrap-fee payment table exposes three columns, a row count and a typed indexer.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
        Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base deletion handling, and only when at least one
        ''' handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowDeleted As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexWrapFeeAccrualHstRow(ByVal row As LorvoVexWrapFeeAccrualHstRow)
            ' Rows.Add throws if the row already belongs to this table or to another one. It also
            ' throws if its EOMDate and qFundCode pair duplicates an existing row.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexWrapFeeAccrualHstRow( _
                    ByVal EOMDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal FundCurrency As String,  _
                    ByVal DollarDay As Decimal,  _
                    ByVal WrapFeeRate As Double,  _
                    ByVal WrapFee As Decimal,  _
                    ByVal WrapFeePayDate As Date,  _
                    ByVal WrapFeeCalcDate As Date,  _
                    ByVal WrapFeePostDate As Date,  _
                    ByVal WDLDate As Date,  _
                    ByVal WDLType As String,  _
                    ByVal PartialWDLAmt As Decimal,  _
                    ByVal ForceSellCheck As String,  _
                    ByVal qAgentCode As String,  _
                    ByVal WrapFeeSetOffBal As Decimal,  _
                    ByVal FullSetOff As Short,  _
                    ByVal WrapKey As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal WrapFeeTaxRate As Double,  _
                    ByVal WrapFeeTax As Decimal) As LorvoVexWrapFeeAccrualHstRow
            ' NewRow creates the row through NewRowFromBuilder, which is why this cast to the
            ' typed row holds.
            Dim rowLorvoVexWrapFeeAccrualHstRow As LorvoVexWrapFeeAccrualHstRow = CType(Me.NewRow,LorvoVexWrapFeeAccrualHstRow)
            ' Values are placed by position. EOMDate goes to column 0, qFundCode to 1, WrapFeeRate
            ' to 4, FullSetOff to 15 and WrapFeeTax to 20, matching the Add order in InitClass.
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, DollarDay, WrapFeeRate, WrapFee, WrapFeePayDate, WrapFeeCalcDate, WrapFeePostDate, WDLDate, WDLType, PartialWDLAmt, ForceSellCheck, qAgentCode, WrapFeeSetOffBal, FullSetOff, WrapKey, KeyInDate, KeyInBy, WrapFeeTaxRate, WrapFeeTax}
            ' Assigning ItemArray writes every value into the still-detached row. A value that
            ' cannot be converted to its column's type throws here, before the row reaches the
            ' table.
            rowLorvoVexWrapFeeAccrualHstRow.ItemArray = columnValuesArray
            ' The uniqueness and non-null rules are enforced when the row joins the table. A
            ' duplicate key throws here, and the row is then not added.
            Me.Rows.Add(rowLorvoVexWrapFeeAccrualHstRow)
            Return rowLorvoVexWrapFeeAccrualHstRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As LorvoVexWrapFeeAccrualHstRow
            ' Rows.Find searches on the primary key set by Constraint1, so the array must list
            ' EOMDate first and qFundCode second. It returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),LorvoVexWrapFeeAccrualHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base copy carries the columns but not this class's cached column fields.
            ' InitVars looks each one up by name in the copy so that the fields refer to the
            ' copy's own columns.
            Dim cln As LorvoVexWrapFeeAccrualHstDataTable = CType(MyBase.Clone,LorvoVexWrapFeeAccrualHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives DataTable a new instance of this typed class, so copies the base class makes
            ' keep the typed row behaviour.
            Return New LorvoVexWrapFeeAccrualHstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup by name returns Nothing when a column is absent, so a renamed column leaves
            ' its field empty instead of failing here.
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnDollarDay = MyBase.Columns("DollarDay")
            Me.columnWrapFeeRate = MyBase.Columns("WrapFeeRate")
            Me.columnWrapFee = MyBase.Columns("WrapFee")
            Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
            Me.columnWrapFeeCalcDate = MyBase.Columns("WrapFeeCalcDate")
            Me.columnWrapFeePostDate = MyBase.Columns("WrapFeePostDate")
            Me.columnWDLDate = MyBase.Columns("WDLDate")
            Me.columnWDLType = MyBase.Columns("WDLType")
            Me.columnPartialWDLAmt = MyBase.Columns("PartialWDLAmt")
            Me.columnForceSellCheck = MyBase.Columns("ForceSellCheck")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnWrapFeeSetOffBal = MyBase.Columns("WrapFeeSetOffBal")
            Me.columnFullSetOff = MyBase.Columns("FullSetOff")
            Me.columnWrapKey = MyBase.Columns("WrapKey")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnWrapFeeTaxRate = MyBase.Columns("WrapFeeTaxRate")
            Me.columnWrapFeeTax = MyBase.Columns("WrapFeeTax")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls sets the column order. ItemArray, and the array built
            ' in AddLorvoVexWrapFeeAccrualHstRow, depend on that order.
            Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnDollarDay = New DataColumn("DollarDay", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarDay)
            Me.columnWrapFeeRate = New DataColumn("WrapFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeRate)
            Me.columnWrapFee = New DataColumn("WrapFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFee)
            Me.columnWrapFeePayDate = New DataColumn("WrapFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            Me.columnWrapFeeCalcDate = New DataColumn("WrapFeeCalcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeCalcDate)
            Me.columnWrapFeePostDate = New DataColumn("WrapFeePostDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePostDate)
            Me.columnWDLDate = New DataColumn("WDLDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDLDate)
            Me.columnWDLType = New DataColumn("WDLType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDLType)
            Me.columnPartialWDLAmt = New DataColumn("PartialWDLAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartialWDLAmt)
            Me.columnForceSellCheck = New DataColumn("ForceSellCheck", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceSellCheck)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnWrapFeeSetOffBal = New DataColumn("WrapFeeSetOffBal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeSetOffBal)
            Me.columnFullSetOff = New DataColumn("FullSetOff", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullSetOff)
            Me.columnWrapKey = New DataColumn("WrapKey", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapKey)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnWrapFeeTaxRate = New DataColumn("WrapFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeTaxRate)
            Me.columnWrapFeeTax = New DataColumn("WrapFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeeTax)
            ' The True argument makes this unique pair the primary key, which
            ' FindByEOMDateqFundCode relies on. Two rows may share an EOMDate or a qFundCode, but
            ' not both together.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            ' No column allows DBNull and none has a default value. A row from
            ' NewLorvoVexWrapFeeAccrualHstRow must therefore have every column set before it is
            ' added.
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength counts characters in string columns: qFundCode and qAgentCode up to 15,
            ' FundCurrency 3, WDLType and ForceSellCheck 2, WrapKey 20 and KeyInBy 50.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnDollarDay.AllowDBNull = false
            Me.columnWrapFeeRate.AllowDBNull = false
            Me.columnWrapFee.AllowDBNull = false
            Me.columnWrapFeePayDate.AllowDBNull = false
            Me.columnWrapFeeCalcDate.AllowDBNull = false
            Me.columnWrapFeePostDate.AllowDBNull = false
            Me.columnWDLDate.AllowDBNull = false
            Me.columnWDLType.AllowDBNull = false
            Me.columnWDLType.MaxLength = 2
            Me.columnPartialWDLAmt.AllowDBNull = false
            Me.columnForceSellCheck.AllowDBNull = false
            Me.columnForceSellCheck.MaxLength = 2
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnWrapFeeSetOffBal.AllowDBNull = false
            Me.columnFullSetOff.AllowDBNull = false
            Me.columnWrapKey.AllowDBNull = false
            Me.columnWrapKey.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnWrapFeeTaxRate.AllowDBNull = false
            Me.columnWrapFeeTax.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexWrapFeeAccrualHstRow() As LorvoVexWrapFeeAccrualHstRow
            ' The returned row is detached. It joins the table only when passed to
            ' AddLorvoVexWrapFeeAccrualHstRow or Rows.Add.
            Return CType(Me.NewRow,LorvoVexWrapFeeAccrualHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder( ByVal builder As DataRowBuilder) As DataRow
            ' NewRow routes every row creation through this override, which is what lets the typed
            ' casts in this class succeed.
            Return New LorvoVexWrapFeeAccrualHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds.
            Return GetType(LorvoVexWrapFeeAccrualHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when a handler is
            ' attached, and it wraps the row cast to the typed row together with the change
            ' action.
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowChanged(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before a change is applied. An exception thrown by a typed handler propagates
            ' out of the change that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowChanging(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Follows the same pattern as OnRowChanged, after the row has been marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowDeleted(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Handlers run before the row is marked deleted, so its current values can still be
            ' read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowDeleting(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexWrapFeeAccrualHstRow(ByVal row As LorvoVexWrapFeeAccrualHstRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted. No pending delete is left for a data adapter to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            ' The type is a sequence of any number of XML Schema elements followed by one diffgram
            ' element. It has fixed attributes for the data set namespace and this table's class
            ' name.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh data set is created here only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema elements repeat any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. Lax processing validates it only
            ' where a schema for it is available.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexWrapFeeAccrualHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each candidate is
            ' written out and compared byte for byte with the data set schema. A match returns
            ' without adding a second copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clearing s2 discards the previous candidate's bytes, so its length
                        ' reflects only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be identical, so the byte comparison
                        ' runs only for equal lengths.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first unequal byte or at the end of s1. For
                            ' two 1200-byte streams that first differ at index 40, s1.Position
                            ' ends at 41 rather than 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only reaching the end of s1 means every byte matched, so the
                            ' existing schema is reused.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no stored schema is identical, so the data set
            ' schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetAutoWrapFeePaymentDataDataTable
        Inherits TypedTableBase(Of pGetAutoWrapFeePaymentDataRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the table stays marked as initializing until
        ''' its schema set-up finishes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetAutoWrapFeePaymentData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only the identity settings of an existing table, not its columns or rows.
            ' table.DataSet must not be Nothing, because each comparison below reads it.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' data set's values; otherwise this table keeps its defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two CultureInfo objects for the same culture
            ' count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Restores the table from serialized data, then InitVars rebinds the cached column
            ' fields by name to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOMDateColumn() As DataColumn
            Get
                Return Me.columnEOMDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
            Get
                Return Me.columnWrapFeePayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted whose deletion has not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetAutoWrapFeePaymentDataRow
            Get
                ' The index is zero-based. A value outside 0 to Count minus 1 throws rather than
                ' returning Nothing.
                Return CType(Me.Rows(index),pGetAutoWrapFeePaymentDataRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowChanging As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowChanged As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
