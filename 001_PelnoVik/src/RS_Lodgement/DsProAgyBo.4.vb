' Defines XML schema support for one result table and the typed in-memory table
' `_AgentPaymentTrn`, both nested inside the `DsProAgyBo` DataSet. `GetTypedTableSchema` describes
' the `spCalcAgentBaseComm` table to XML serialization as a diffgram wrapper. It adds the
' DataSet's own schema to the caller's schema set unless a byte-identical copy is already
' registered there. The payment table creates its 18 typed columns in a fixed order, caches each
' column in a field, and makes `qTranID` its primary key. Its add, find, clone and event members
' all rely on those cached fields and that column order, so `InitClass` or `InitVars` must run
' before any of them is used.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCalcAgentBaseCommDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCalcAgentBaseCommRow)
            
            ''' <summary>
            ''' Returns the XML schema type that serialization uses for this table. The body is a
            ''' sequence of any-elements plus two fixed attributes. As a side effect, the DataSet's
            ''' schema is registered in `xs`, but only when no byte-identical schema for the same
            ''' target namespace is already there. This lets many tables share one set without
            ''' piling up copies.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its `Namespace` and its
                ' serializable schema, so nothing in any caller's data is touched.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace. This leaves room for an inline schema ahead of the data, and lax
                ' processing validates it only where a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' `MaxOccurs` is left at its default, so the table body is carried as a diffgram.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixing the `namespace` attribute to the DataSet's namespace ties the emitted
                ' type to that schema, so a reader can resolve the table against it.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed `tableTypeName` attribute records which table class this type stands
                ' for, so the reading side can map it back to the right table.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCalcAgentBaseCommDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema object is compared against, and possibly added to, `xs`
                ' below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison only happens when the set already holds schemas for this target
                ' namespace. Otherwise control falls straight through to the `Add` at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to `s1` once. Each candidate is then
                        ' serialized into `s2` and compared against these same bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating `s2` before each write keeps bytes from an earlier,
                            ' longer candidate from being counted in this one's length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter, so the byte loop runs only for
                            ' candidates that could match. A 120-byte schema against a 118-byte
                            ' one is rejected here without reading either stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares the two streams one byte at a time, and stops at the
                                ' end of `s1` or at the first unequal pair. For two 120-byte
                                ' streams that agree throughout, `s1.Position` ends at 120. If
                                ' they differ at the fifth byte, `s1.Position` ends at 5.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of `s1` counts as a match. The type is then
                                ' returned without adding the schema, so the set never gains a
                                ' second copy of the same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The `Finally` block closes both memory streams on every exit, including
                        ' the early `Return` inside the loop and any exception from writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte. The DataSet schema is added, so the next call for this namespace will find
                ' it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentPaymentTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentPaymentTrnRow)
            
            ''' <summary>
            ''' Each column field caches the `DataColumn` object owned by `Columns`. `InitClass`
            ''' sets them when the table builds its own columns, and `InitVars` sets them when the
            ''' columns already exist. The typed properties and `Add` method read them directly.
            ''' </summary>
            Private columnqTranID As Global.System.Data.DataColumn
            
            Private columnqProcessDate As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnCloseDate As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnTax As Global.System.Data.DataColumn
            
            Private columnTaxRate As Global.System.Data.DataColumn
            
            Private columnNetAmount As Global.System.Data.DataColumn
            
            Private columnPaymentDate As Global.System.Data.DataColumn
            
            Private columnReversalDate As Global.System.Data.DataColumn
            
            Private columnPaymentRef As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccount As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnCoBankAccount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentPaymentTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from another table, but no columns. The table keeps
                ' its own defaults unless settings are copied or columns are added later.
                MyBase.New
                Me.TableName = table.TableName
                ' `table.DataSet` is dereferenced here, so the source table must belong to a
                ' DataSet. A table outside one causes a `NullReferenceException`.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' `CaseSensitive`, `Locale` and `Namespace` are copied only when the source
                ' overrides its DataSet's value. Otherwise this table keeps the value it inherits.
                ' `Locale` is compared by its string name rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' `Prefix` and `MinimumCapacity` are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base deserialization constructor restores the columns from the stream.
                ' `InitVars` then points the cached fields at those restored columns, because
                ' `InitClass` does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field. It is `Nothing` until `InitClass` or
            ''' `InitVars` has run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProcessDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseDate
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
            Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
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
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CoBankAccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCoBankAccount
                End Get
            End Property
            
            ''' <summary>
            ''' `Count` is the same value as `Rows.Count`, including rows marked deleted but not yet
            ''' accepted. `Browsable(false)` keeps it out of designer property grids.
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
            ''' Indexes `Rows` by position and casts to the typed row. An index outside 0 to `Count
            ''' - 1` makes the row collection throw before the cast runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentPaymentTrnRow
                Get
                    Return CType(Me.Rows(index),_AgentPaymentTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events use one handler type whose event object carries the typed
            ''' row and the `DataRowAction`. `OnRowChanged` below raises
            ''' `_AgentPaymentTrnRowChanged`.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowChanging As _AgentPaymentTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowChanged As _AgentPaymentTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowDeleting As _AgentPaymentTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowDeleted As _AgentPaymentTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentPaymentTrnRow(ByVal row As _AgentPaymentTrnRow)
                ' The row must come from this table's `NewRow` or `New_AgentPaymentTrnRow` and
                ' must not be attached yet. Adding it checks the `qTranID` uniqueness, non-null
                ' and maximum-length rules set in `InitClass`.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentPaymentTrnRow( _
                        ByVal qTranID As String,  _
                        ByVal qProcessDate As Date,  _
                        ByVal qAgentCode As String,  _
                        ByVal CloseDate As Date,  _
                        ByVal Amount As Decimal,  _
                        ByVal Tax As Decimal,  _
                        ByVal TaxRate As Double,  _
                        ByVal NetAmount As Decimal,  _
                        ByVal PaymentDate As Date,  _
                        ByVal ReversalDate As Date,  _
                        ByVal PaymentRef As String,  _
                        ByVal VoucherNo As String,  _
                        ByVal Currency As String,  _
                        ByVal qBankAccount As String,  _
                        ByVal ReversalFlag As Short,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal CoBankAccount As String) As _AgentPaymentTrnRow
                ' `NewRow` goes through `NewRowFromBuilder`, so the cast to the typed row succeeds
                ' for rows made by this table.
                Dim row1 As _AgentPaymentTrnRow = CType(Me.NewRow,_AgentPaymentTrnRow)
                ' The array order must match the column order in `InitClass`: position 0 is
                ' `qTranID`, position 4 is `Amount`, position 14 is `ReversalFlag`, and position
                ' 17 is `CoBankAccount`. If a column is inserted or moved there, this array must
                ' move with it, or values land in the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qTranID, qProcessDate, qAgentCode, CloseDate, Amount, Tax, TaxRate, NetAmount, PaymentDate, ReversalDate, PaymentRef, VoucherNo, Currency, qBankAccount, ReversalFlag, KeyInBy, KeyInDate, CoBankAccount}
                ' Setting `ItemArray` converts each value to its column type. A `Currency` string
                ' longer than 3 characters is rejected here, before the row is attached.
                row1.ItemArray = columnValuesArray
                ' Attaching is the step that checks the primary key. A second row with `qTranID`
                ' "T1" fails here, leaving the first row unchanged.
                Me.Rows.Add(row1)
                Return row1
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTranID(ByVal qTranID As String) As _AgentPaymentTrnRow
                ' Looks the row up by the primary key that `InitClass` sets through `Constraint1`.
                ' Returns `Nothing` when no row has that `qTranID`. The lookup is a single-value
                ' key match, not a scan over the other columns.
                Return CType(Me.Rows.Find(New Object() {qTranID}),_AgentPaymentTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base `Clone` copies the structure without rows and builds the new instance
                ' through `CreateInstance`. `InitVars` then points the clone's cached fields at
                ' the clone's own columns, so its typed properties never return this table's
                ' columns.
                Dim cln As _AgentPaymentTrnDataTable = CType(MyBase.Clone,_AgentPaymentTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new table of the same kind, as in
                ' `Clone`, so the copies stay typed.
                Return New _AgentPaymentTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Finds columns by name, so the names here must match those given in `InitClass`.
                ' A name with no matching column leaves its field `Nothing` instead of throwing.
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnqProcessDate = MyBase.Columns("qProcessDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnTax = MyBase.Columns("Tax")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnNetAmount = MyBase.Columns("NetAmount")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnReversalDate = MyBase.Columns("ReversalDate")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnqBankAccount = MyBase.Columns("qBankAccount")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnCoBankAccount = MyBase.Columns("CoBankAccount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Defines the 18 columns in the order that `ItemArray` and the `Add` method rely
                ' on. Every column maps to an XML element rather than an attribute. Columns 2, 4,
                ' 9, 10 and 17 are dates, columns 5, 6 and 8 are decimals, `TaxRate` is a `Double`
                ' and `ReversalFlag` is a `Short`.
                Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnqProcessDate = New Global.System.Data.DataColumn("qProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProcessDate)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTax)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmount)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnReversalDate = New Global.System.Data.DataColumn("ReversalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalDate)
                Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnqBankAccount = New Global.System.Data.DataColumn("qBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccount)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnCoBankAccount = New Global.System.Data.DataColumn("CoBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoBankAccount)
                ' The last argument marks this unique constraint as the primary key. That gives
                ' `FindByqTranID` its key and makes a second row with the same `qTranID` fail when
                ' it is added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTranID}, true))
                ' From here on, every column is set to reject `DBNull`, so a row can only be added
                ' with all 18 values present.
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.Unique = true
                ' `MaxLength` applies only to the string columns, for example 19 for `qTranID`, 3
                ' for `Currency`, and 50 for `PaymentRef`. A `VoucherNo` of 21 characters is
                ' rejected when it is set.
                Me.columnqTranID.MaxLength = 19
                Me.columnqProcessDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnCloseDate.AllowDBNull = false
                Me.columnAmount.AllowDBNull = false
                Me.columnTax.AllowDBNull = false
                Me.columnTaxRate.AllowDBNull = false
                Me.columnNetAmount.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnReversalDate.AllowDBNull = false
                Me.columnPaymentRef.AllowDBNull = false
                Me.columnPaymentRef.MaxLength = 50
                Me.columnVoucherNo.AllowDBNull = false
                Me.columnVoucherNo.MaxLength = 20
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
                Me.columnqBankAccount.AllowDBNull = false
                Me.columnqBankAccount.MaxLength = 20
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnCoBankAccount.AllowDBNull = false
                Me.columnCoBankAccount.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentPaymentTrnRow() As _AgentPaymentTrnRow
                ' Returns a detached row that already has the table's columns but belongs to no
                ' collection yet. It must be filled and then passed to `Add_AgentPaymentTrnRow`
                ' before `Find` or `Count` can see it.
                Return CType(Me.NewRow,_AgentPaymentTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base `NewRow`, so every row this table creates is an
                ' `_AgentPaymentTrnRow`. The casts in `Item`, `Add` and `Find` depend on that.
                Return New _AgentPaymentTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Gives the base table the typed row class, so its internals create rows of the
                ' matching type.
                Return GetType(_AgentPaymentTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped `RowChanged` event fires before the
                ' typed one.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached. It wraps the same
                ' row, cast to the typed class, together with the action, such as Add or Change,
                ' reported by the base event.
                If (Not (Me._AgentPaymentTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentPaymentTrnRowChanged(Me, New _AgentPaymentTrnRowChangeEvent(CType(e.Row,_AgentPaymentTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
