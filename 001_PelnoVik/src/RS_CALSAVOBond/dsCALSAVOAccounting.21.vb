' Holds two typed tables nested in a DataSet. The first keeps wrap fee accrual history rows with
' 21 non-null columns, keyed by the pair EOMDate and qFundCode. The second exposes three columns:
' fund code, end-of-month date and pay date. NewRow builds typed rows through NewRowFromBuilder,
' and the Add overloads fill them through ItemArray in the column order InitClass sets. InitVars
' rebinds the column fields after Clone, so typed accessors reach the clone's own columns. Base
' row events are passed on as typed events, and GetTypedTableSchema describes the table for XML
' serialization.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
        Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base handler has run, with the row cast to the typed
        ''' row class and the base action passed through.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowDeleted As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not be in a table yet. Rows.Add
        ''' rejects a row left with DBNull in any column, because every column is non-nullable. It
        ''' also rejects a row whose EOMDate and qFundCode pair is already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexWrapFeeAccrualHstRow(ByVal row As LorvoVexWrapFeeAccrualHstRow)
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
            ' NewRow returns a detached typed row because NewRowFromBuilder builds that class, so
            ' this cast cannot fail.
            Dim rowLorvoVexWrapFeeAccrualHstRow As LorvoVexWrapFeeAccrualHstRow = CType(Me.NewRow,LorvoVexWrapFeeAccrualHstRow)
            ' The 21 values must follow the column ordinals exactly. Putting qFundCode before
            ' EOMDate, for example, would try to store a String in a Date column and fail.
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, DollarDay, WrapFeeRate, WrapFee, WrapFeePayDate, WrapFeeCalcDate, WrapFeePostDate, WDLDate, WDLType, PartialWDLAmt, ForceSellCheck, qAgentCode, WrapFeeSetOffBal, FullSetOff, WrapKey, KeyInDate, KeyInBy, WrapFeeTaxRate, WrapFeeTax}
            ' Each value is converted to its column's type, and strings are checked against the
            ' MaxLength limits. A 16-character qFundCode is rejected because that column allows
            ' 15.
            rowLorvoVexWrapFeeAccrualHstRow.ItemArray = columnValuesArray
            ' A second call with the same EOMDate and qFundCode breaks the unique primary key and
            ' throws ConstraintException, so nothing is added.
            Me.Rows.Add(rowLorvoVexWrapFeeAccrualHstRow)
            Return rowLorvoVexWrapFeeAccrualHstRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As LorvoVexWrapFeeAccrualHstRow
            ' The key values must be in key order, date first, then code. Find returns Nothing
            ' when no row matches.
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),LorvoVexWrapFeeAccrualHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance. The
            ' clone's column fields must then be pointed at its own columns, or the typed column
            ' accessors would still refer to the source table.
            Dim cln As LorvoVexWrapFeeAccrualHstDataTable = CType(MyBase.Clone,LorvoVexWrapFeeAccrualHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class makes the base Clone and Copy produce this type, which the
            ' CType in Clone depends on.
            Return New LorvoVexWrapFeeAccrualHstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. If a name is absent, the collection indexer
            ' returns Nothing, so the field becomes Nothing rather than throwing here.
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
            ' The order of the Add calls below sets each column's ordinal. ItemArray in
            ' AddLorvoVexWrapFeeAccrualHstRow depends on these ordinals.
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
            ' Passing true makes EOMDate and qFundCode together the table's primary key. This is
            ' what Rows.Find searches and what rejects duplicate pairs on add.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            ' Every column is made non-nullable. A row from NewLorvoVexWrapFeeAccrualHstRow
            ' therefore needs a value in each of the 21 fields before it can be added.
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' The string limits are qFundCode and qAgentCode 15, FundCurrency 3, WDLType and
            ' ForceSellCheck 2, WrapKey 20 and KeyInBy 50. Date, numeric and Short columns have no
            ' length cap.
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
            ' The returned row is detached. It joins the table only when it is passed to
            ' AddLorvoVexWrapFeeAccrualHstRow.
            Return CType(Me.NewRow,LorvoVexWrapFeeAccrualHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, so every row the table creates is the typed row class.
            Return New LorvoVexWrapFeeAccrualHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base the typed row class, which it uses when it needs arrays of this
            ' table's rows.
            Return GetType(LorvoVexWrapFeeAccrualHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base runs first, so untyped RowChanged handlers see the change before typed
            ' ones. Checking the backing field skips building event args when no typed handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowChanged(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown by either a base or a typed handler propagates out of the call
            ' that was changing the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowChanging(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Handlers receive a row already in the Deleted state, so reading its current values
            ' throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowDeleted(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexWrapFeeAccrualHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualHstRowDeleting(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexWrapFeeAccrualHstRow(ByVal row As LorvoVexWrapFeeAccrualHstRow)
            ' Remove takes the row out of the collection entirely rather than marking it Deleted.
            ' Change tracking therefore keeps no record of the removal for a later update. The
            ' deleting and deleted events still fire.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a schema type with exactly one sequence and two fixed attributes for XML
        ''' serialization. It also makes sure xs holds the dataset's schema, adding it unless a
        ''' byte-identical copy is already registered under the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A full dataset is built only to read its Namespace and its serializable schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded count. The sequence is zero or more
            ' elements from the XML Schema namespace, then exactly one from the diffgram
            ' namespace, since any2 keeps the default MaxOccurs of 1.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed value must match this class's name so readers can map the XML back to this
            ' table type.
            attribute2.FixedValue = "LorvoVexWrapFeeAccrualHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only schemas under the same target namespace are compared. When none exist the
            ' comparison is skipped and the schema is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate is rewritten into
                    ' s2 after SetLength(0) clears the previous one.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' be identical.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step and stop at the first
                            ' mismatch. For two 500-byte schemas differing at index 119, the loop
                            ' ends with s1.Position 120, so the search moves on to the next
                            ' candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched, such as 500 of
                            ' 500, so the schema is already present and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return inside the loop as well, so both streams are closed
                    ' on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when a different schema shares
            ' the namespace; in that case a second schema under that namespace is added.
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
        ''' Backing fields returned by the column properties below. They stay Nothing until
        ''' something assigns the table's DataColumn objects to them.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnEOMDate As DataColumn
        
        Private columnWrapFeePayDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, so whatever InitClass builds belongs to a table
            ' that already has its name.
            Me.TableName = "pGetAutoWrapFeePaymentData"
            ' BeginInit defers finishing the setup until EndInit, so the settings made by
            ' InitClass take effect together.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Only table-level settings are copied; this constructor adds no columns.
            ' table.DataSet must not be Nothing, because its values are read for comparison.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where the table differs from its DataSet, so values that
            ' match the DataSet are not set explicitly.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two cultures with the same name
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base rebuilds the table from the serialized data first, so InitVars runs against
            ' the restored columns.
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
                ' Hidden from designers by Browsable(false). It reports Rows.Count, including rows
                ' marked Deleted that are still in the collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetAutoWrapFeePaymentDataRow
            Get
                ' An index outside 0 to Count - 1 makes the row collection throw
                ' IndexOutOfRangeException. The cast holds because the rows are created as the
                ' typed class.
                Return CType(Me.Rows(index),pGetAutoWrapFeePaymentDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, carrying the row as a pGetAutoWrapFeePaymentDataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowChanging As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, raised after a change to a row has been applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowChanged As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
    End Class
    
    
End Class
End Namespace
