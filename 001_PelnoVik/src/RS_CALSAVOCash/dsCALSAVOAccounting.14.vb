' Defines part of a typed DataSet: a table of wrap fee accrual history rows keyed on EOMDate plus
' qFundCode, and the start of a table for pGetAutoWrapFeePaymentData rows. NewRow routes through
' NewRowFromBuilder, so every row the table creates is the typed row class, and the typed Add
' overload fills ItemArray in the column order InitClass sets. InitClass builds columns and
' constraints on a new table, while InitVars only rebinds the column fields to columns that
' already exist, after Clone or deserialization. Base row events are forwarded as typed events,
' and GetTypedTableSchema adds the dataset schema to a schema set unless an identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
            Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling runs, carrying the row cast to the
            ''' typed class and the DataRowAction passed on unchanged.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualHstRowDeleted As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewLorvoVexWrapFeeAccrualHstRow and
            ''' not already be in a table. Rows.Add throws if it belongs elsewhere. The unique key,
            ''' non-null and MaxLength rules are all checked at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexWrapFeeAccrualHstRow(ByVal row As LorvoVexWrapFeeAccrualHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexWrapFeeAccrualHstRow(ByVal EOMDate As Date, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal DollarDay As Decimal, ByVal WrapFeeRate As Double, ByVal WrapFee As Decimal, ByVal WrapFeePayDate As Date, ByVal WrapFeeCalcDate As Date, ByVal WrapFeePostDate As Date, ByVal WDLDate As Date, ByVal WDLType As String, ByVal PartialWDLAmt As Decimal, ByVal ForceSellCheck As String, ByVal qAgentCode As String, ByVal WrapFeeSetOffBal As Decimal, ByVal FullSetOff As Short, ByVal WrapKey As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal WrapFeeTaxRate As Double, ByVal WrapFeeTax As Decimal) As LorvoVexWrapFeeAccrualHstRow
                ' The row starts detached with every column DBNull. It joins the table only at the
                ' Rows.Add below.
                Dim rowLorvoVexWrapFeeAccrualHstRow As LorvoVexWrapFeeAccrualHstRow = CType(Me.NewRow,LorvoVexWrapFeeAccrualHstRow)
                ' Positions must follow the column order built in InitClass: EOMDate is index 0
                ' and WrapFeeTax is index 20, 21 values in all. Each value is converted to its
                ' column's type on assignment, and one that cannot convert throws
                ' ArgumentException. A string argument of Nothing leaves its column DBNull, so the
                ' add then fails the non-null rule.
                Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, DollarDay, WrapFeeRate, WrapFee, WrapFeePayDate, WrapFeeCalcDate, WrapFeePostDate, WDLDate, WDLType, PartialWDLAmt, ForceSellCheck, qAgentCode, WrapFeeSetOffBal, FullSetOff, WrapKey, KeyInDate, KeyInBy, WrapFeeTaxRate, WrapFeeTax}
                rowLorvoVexWrapFeeAccrualHstRow.ItemArray = columnValuesArray
                ' Fails with ConstraintException if another row already has the same EOMDate and
                ' qFundCode. Fails with an ArgumentException if a string is over its MaxLength,
                ' such as a 16-character qFundCode. On failure the row stays detached and the
                ' table is unchanged.
                Me.Rows.Add(rowLorvoVexWrapFeeAccrualHstRow)
                Return rowLorvoVexWrapFeeAccrualHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As LorvoVexWrapFeeAccrualHstRow
                ' Rows.Find needs a primary key, which exists only because Constraint1 is created
                ' as a primary key in InitClass. Values go in key order, EOMDate then qFundCode.
                ' Dates compare exactly, so a value carrying a time of day will not match a row
                ' stored at midnight. Returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),LorvoVexWrapFeeAccrualHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows. The copy's column fields start empty, so InitVars must run before any
                ' typed column access on the clone.
                Dim cln As LorvoVexWrapFeeAccrualHstDataTable = CType(MyBase.Clone,LorvoVexWrapFeeAccrualHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base-class copy operations produce this typed class instead of a plain
                ' DataTable.
                Return New LorvoVexWrapFeeAccrualHstDataTable()
            End Function
            
            ''' <summary>
            ''' Columns are found by name, so these names must stay identical to those in InitClass.
            ''' A name the table lacks gives Nothing in that field, and the error shows up only when
            ''' that column is later used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order ItemArray positions rely on, so inserting or
                ' moving a column here shifts every index used by the Add overload. Running this
                ' twice on one table throws, because column names must be unique.
                Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnDollarDay = New DataColumn("DollarDay", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarDay)
                Me.columnWrapFeeRate = New DataColumn("WrapFeeRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeRate)
                Me.columnWrapFee = New DataColumn("WrapFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFee)
                Me.columnWrapFeePayDate = New DataColumn("WrapFeePayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePayDate)
                Me.columnWrapFeeCalcDate = New DataColumn("WrapFeeCalcDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeCalcDate)
                Me.columnWrapFeePostDate = New DataColumn("WrapFeePostDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePostDate)
                Me.columnWDLDate = New DataColumn("WDLDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWDLDate)
                Me.columnWDLType = New DataColumn("WDLType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWDLType)
                Me.columnPartialWDLAmt = New DataColumn("PartialWDLAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPartialWDLAmt)
                Me.columnForceSellCheck = New DataColumn("ForceSellCheck", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnForceSellCheck)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnWrapFeeSetOffBal = New DataColumn("WrapFeeSetOffBal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeSetOffBal)
                Me.columnFullSetOff = New DataColumn("FullSetOff", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFullSetOff)
                Me.columnWrapKey = New DataColumn("WrapKey", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapKey)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnWrapFeeTaxRate = New DataColumn("WrapFeeTaxRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeTaxRate)
                Me.columnWrapFeeTax = New DataColumn("WrapFeeTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeTax)
                ' The final True makes EOMDate plus qFundCode the table's primary key, and that
                ' key is what FindByEOMDateqFundCode searches. For example, two rows for the same
                ' fund on the same month-end date cannot coexist.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
                ' Every column in this table rejects DBNull. A row from
                ' NewLorvoVexWrapFeeAccrualHstRow must have all 21 fields set before it is added, or
                ' the add throws NoNullAllowedException.
                Me.columnEOMDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a longer string to a column with MaxLength throws. The other text
                ' limits here are 3 for FundCurrency, 2 for WDLType and ForceSellCheck, 20 for
                ' WrapKey and 50 for KeyInBy.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexWrapFeeAccrualHstRow() As LorvoVexWrapFeeAccrualHstRow
                ' The returned row is detached and every column is DBNull, since no defaults are
                ' set. All fields must be assigned before AddLorvoVexWrapFeeAccrualHstRow(row)
                ' will accept it.
                Return CType(Me.NewRow,LorvoVexWrapFeeAccrualHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this, which is what makes the casts to LorvoVexWrapFeeAccrualHstRow in
                ' this class succeed.
                Return New LorvoVexWrapFeeAccrualHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it needs to create arrays of rows.
                Return GetType(LorvoVexWrapFeeAccrualHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs first, so plain RowChanged subscribers see the change before
                ' typed ones. The check on the event field only skips building the event-args
                ' object when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexWrapFeeAccrualHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualHstRowChanged(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed. An exception thrown by a handler of either
                ' event stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexWrapFeeAccrualHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualHstRowChanging(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' column values get an exception. Reading Original versions still works until
                ' changes are accepted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexWrapFeeAccrualHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualHstRowDeleted(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the delete takes effect. A handler that throws keeps the row from
                ' being deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexWrapFeeAccrualHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexWrapFeeAccrualHstRowDeleting(Me, New LorvoVexWrapFeeAccrualHstRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexWrapFeeAccrualHstRow(ByVal row As LorvoVexWrapFeeAccrualHstRow)
                ' Rows.Remove deletes the row and accepts that change at once, so the row
                ' disappears from GetChanges. An update adapter would then send no delete for it.
                ' Calling Delete on the row keeps it pending instead.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the schema type for this table: a sequence of any number of XML Schema
                ' elements, then at least one diffgram element. Fixed attributes on the type name
                ' the dataset namespace and this table class.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance is made only to read its namespace and full schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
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
                attribute2.FixedValue = "LorvoVexWrapFeeAccrualHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' serialized and compared byte for byte with this dataset's schema. An identical
                ' match means nothing is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' One buffer is reused for every candidate, so it is truncated before
                            ' each write to keep earlier output out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' is skipped. For two 4000-byte schemas that first differ at the tenth
                            ' byte, the loop below stops with Position 10, not 4000, and the next
                            ' candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both streams are closed on every
                        ' path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no held schema matched byte for byte. A
                ' differing schema with the same namespace therefore ends up in the set beside
                ' this one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetAutoWrapFeePaymentDataDataTable
            Inherits TypedTableBase(Of pGetAutoWrapFeePaymentDataRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are built. BeginInit and EndInit bracket
                ' InitClass so the table defers part of its column and constraint setup until
                ' EndInit.
                MyBase.New
                Me.TableName = "pGetAutoWrapFeePaymentData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
                ' Namespace are copied only when they differ from the source dataset's values, so
                ' otherwise the table takes them from whatever dataset it joins. The source table
                ' must belong to a DataSet, or reading table.DataSet throws
                ' NullReferenceException.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then points the typed column fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars, so it is only valid after
                    ' one of them has run.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As DataColumn
                Get
                    Return Me.columnEOMDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnWrapFeePayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted, so it can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetAutoWrapFeePaymentDataRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection. The
                    ' cast succeeds only for rows this table created.
                    Return CType(Me.Rows(index),pGetAutoWrapFeePaymentDataRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetAutoWrapFeePaymentDataRowChanging As pGetAutoWrapFeePaymentDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetAutoWrapFeePaymentDataRowChanged As pGetAutoWrapFeePaymentDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
