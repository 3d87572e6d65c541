' Declares two typed tables nested in the DsProAgyBo dataset: a static XML schema provider for
' spCalcAgentBaseCommDataTable, and _AgentPaymentTrnDataTable, a strongly typed table of 18
' non-null columns keyed on a unique qTranID. The schema provider describes the table as wildcard
' content plus two fixed attributes, and adds the dataset's schema to the caller's schema set
' unless a byte-identical copy is already there. For _AgentPaymentTrnDataTable, the public
' constructor builds the columns through InitClass. The deserialization constructor and Clone
' instead rebind the cached column fields by name through InitVars, so those fields and the real
' columns must stay in step. Rows are created through NewRow, which calls NewRowFromBuilder to
' produce typed rows, and base row-change notifications are re-raised as a typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class spCalcAgentBaseCommDataTable
            Inherits TypedTableBase(Of spCalcAgentBaseCommRow)
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML Schema form and makes sure
            ''' the dataset's own schema is present in xs; the same type object is returned whether
            ''' or not the dataset schema had to be added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created here only to read its Namespace and its
                ' serializable schema; it is not otherwise used.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace, which is where an inline schema would appear; Lax means they are
                ' validated only if a declaration for them is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace;
                ' MaxOccurs is left at its default, so exactly one is expected.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the dataset's namespace ties the described
                ' table to this dataset's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName lets a reader of the schema identify which typed table
                ' the content belongs to.
                attribute2.FixedValue = "spCalcAgentBaseCommDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds a schema for the same target
                ' namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 and reused as the
                        ' reference for every candidate schema in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes from an
                            ' earlier candidate never mix with the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter, so a 4000-byte candidate is
                            ' skipped at once against a 4012-byte reference without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in lockstep, one byte from
                                ' each per step, and the loop stops at the first unequal pair or
                                ' when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is treated as
                                ' the same schema and the type is returned without adding a
                                ' duplicate to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison, so
                ' the dataset schema joins the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentPaymentTrnDataTable
            Inherits TypedTableBase(Of _AgentPaymentTrnRow)
            
            ''' <summary>
            ''' Each column field caches a reference to one column of this table. InitClass fills
            ''' the fields when it creates the columns, and InitVars fills them by name lookup. The
            ''' column properties below simply return these fields.
            ''' </summary>
            Private columnqTranID As DataColumn
            
            Private columnqProcessDate As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnCloseDate As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnTax As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnNetAmount As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnReversalDate As DataColumn
            
            Private columnPaymentRef As DataColumn
            
            Private columnVoucherNo As DataColumn
            
            Private columnCurrency As DataColumn
            
            Private columnqBankAccount As DataColumn
            
            Private columnReversalFlag As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnCoBankAccount As DataColumn
            
            ''' <summary>
            ''' The schema is built inside BeginInit/EndInit, so the table is marked as initializing
            ''' while InitClass adds all 18 columns and their constraints.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentPaymentTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but creates no columns, so the
            ''' column fields stay Nothing here. Table must belong to a dataset, because its DataSet
            ''' properties are read without a null check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table overrides its dataset's
                ' setting, so an inherited value is left to be inherited again.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names; for example, a table set to fr-FR
                ' inside an en-US dataset gets fr-FR copied over.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields; they are Nothing if neither
            ''' InitClass nor InitVars has run on this instance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProcessDateColumn() As DataColumn
                Get
                    Return Me.columnqProcessDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxColumn() As DataColumn
                Get
                    Return Me.columnTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmountColumn() As DataColumn
                Get
                    Return Me.columnNetAmount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalDateColumn() As DataColumn
                Get
                    Return Me.columnReversalDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccountColumn() As DataColumn
                Get
                    Return Me.columnqBankAccount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CoBankAccountColumn() As DataColumn
                Get
                    Return Me.columnCoBankAccount
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the live number of rows in Rows; Browsable(false) hides it from property
            ''' grids in designers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count
            ''' minus 1 fails inside Rows before the cast runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentPaymentTrnRow
                Get
                    Return CType(Me.Rows(index),_AgentPaymentTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events share one handler type. Only _AgentPaymentTrnRowChanged is
            ''' raised by the code in this class, from OnRowChanged.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowChanging As _AgentPaymentTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowChanged As _AgentPaymentTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowDeleting As _AgentPaymentTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentPaymentTrnRowDeleted As _AgentPaymentTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that must already be detached from this table, typically one from
            ''' New_AgentPaymentTrnRow; Rows.Add enforces the unique qTranID, so a duplicate key
            ''' throws a ConstraintException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentPaymentTrnRow(ByVal row As _AgentPaymentTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. Every parameter is a non-nullable
            ''' value or string, matching the rule that all 18 columns forbid DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
                Dim row_AgentPaymentTrnRow As _AgentPaymentTrnRow = CType(Me.NewRow,_AgentPaymentTrnRow)
                ' ItemArray assigns by position, so this order must match the column order in
                ' InitClass: qTranID at index 0, ReversalFlag as a Short at index 14, and
                ' CoBankAccount at index 17.
                Dim columnValuesArray() As Object = New Object() {qTranID, qProcessDate, qAgentCode, CloseDate, Amount, Tax, TaxRate, NetAmount, PaymentDate, ReversalDate, PaymentRef, VoucherNo, Currency, qBankAccount, ReversalFlag, KeyInBy, KeyInDate, CoBankAccount}
                ' Assigning ItemArray converts and checks each value against its column; a string
                ' longer than the column's MaxLength, such as a 4-character Currency, is rejected
                ' at this point.
                row_AgentPaymentTrnRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so constraint checks on qTranID
                ' see the final key.
                Me.Rows.Add(row_AgentPaymentTrnRow)
                Return row_AgentPaymentTrnRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTranID(ByVal qTranID As String) As _AgentPaymentTrnRow
                ' Find searches by the table's primary key, which Constraint1 makes qTranID. It
                ' returns Nothing when no row has that key, and the cast of Nothing is allowed.
                Return CType(Me.Rows.Find(New Object() {qTranID}),_AgentPaymentTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance.
                ' InitVars then rebinds the clone's column fields to the clone's own columns
                ' rather than leaving them Nothing.
                Dim cln As _AgentPaymentTrnDataTable = CType(MyBase.Clone,_AgentPaymentTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here makes base operations such as Clone produce an
                ' _AgentPaymentTrnDataTable instead of a plain DataTable.
                Return New _AgentPaymentTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by looking up its column name in Columns. A renamed or
            ''' missing column leaves its field Nothing rather than raising an error here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ordinal positions, which the
                ' ItemArray in Add_AgentPaymentTrnRow depends on.
                Me.columnqTranID = New DataColumn("qTranID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnqProcessDate = New DataColumn("qProcessDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProcessDate)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnTax = New DataColumn("Tax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTax)
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnNetAmount = New DataColumn("NetAmount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmount)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnReversalDate = New DataColumn("ReversalDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalDate)
                Me.columnPaymentRef = New DataColumn("PaymentRef", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New DataColumn("VoucherNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnqBankAccount = New DataColumn("qBankAccount", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccount)
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnCoBankAccount = New DataColumn("CoBankAccount", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCoBankAccount)
                ' The final True makes Constraint1 the primary key on qTranID. FindByqTranID and
                ' Rows.Find depend on this.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTranID}, true))
                ' qTranID is both non-null and unique, so every row needs a distinct key of at
                ' most 19 characters; a 20-character key is rejected.
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.Unique = true
                Me.columnqTranID.MaxLength = 19
                ' Every column is marked non-nullable, so a row whose values are left unset cannot
                ' be added to Rows.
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
                ' Text limits differ by column: PaymentRef, KeyInBy and CoBankAccount take 50
                ' characters, VoucherNo and qBankAccount take 20, qAgentCode takes 15, and
                ' Currency takes 3.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentPaymentTrnRow() As _AgentPaymentTrnRow
                Return CType(Me.NewRow,_AgentPaymentTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this whenever it needs a new row, including from NewRow, so
                ' every row in this table is an _AgentPaymentTrnRow.
                Return New _AgentPaymentTrnRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so row arrays it creates have the
                ' matching element type.
                Return GetType(_AgentPaymentTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first, so handlers of the untyped RowChanged event
                ' see the change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The hidden backing delegate of the event is checked so the typed event arguments
                ' are built only when a handler is attached.
                If (Not (Me._AgentPaymentTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentPaymentTrnRowChanged(Me, New _AgentPaymentTrnRowChangeEvent(CType(e.Row,_AgentPaymentTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
