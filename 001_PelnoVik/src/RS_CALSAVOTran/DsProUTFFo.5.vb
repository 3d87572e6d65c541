' Defines part of a typed DataSet: a limits table with typed add, find, clone and row events, and
' the start of the UTFEntryView table with its constructors and column accessors. For the limits
' table, InitClass builds the six columns and a four-column primary key. InitVars binds the column
' fields to existing columns after Clone or deserialization, and NewRowFromBuilder makes each new
' row typed so the casts elsewhere hold. The OnRow overrides let the base class act first and then
' raise the matching typed event. GetTypedTableSchema describes the table to XML serialization and
' adds the dataset's schema to the set unless an identical one is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFTransactionLimitCalsavoDataTable
            Inherits TypedTableBase(Of aaUTFTransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling and before the row is deleted,
            ''' with the row wrapped in typed event args.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFTransactionLimitCalsavoRowDeleting As aaUTFTransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling, once the row has been deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFTransactionLimitCalsavoRowDeleted As aaUTFTransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewaaUTFTransactionLimitCalsavoRow. Rows.Add enforces the
            ''' primary key and non-null rules set in InitClass, so a duplicate
            ''' Type/FieldName/FieldValue/Currency combination throws a ConstraintException. A row
            ''' that already belongs to a table is rejected with an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFTransactionLimitCalsavoRow(ByVal row As aaUTFTransactionLimitCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFTransactionLimitCalsavoRow(ByVal Type As String, ByVal FieldName As String, ByVal FieldValue As String, ByVal Currency As String, ByVal MinAmt As Decimal, ByVal MaxAmt As Decimal) As aaUTFTransactionLimitCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the object is already of the typed row
                ' class and the cast holds.
                Dim rowaaUTFTransactionLimitCalsavoRow As aaUTFTransactionLimitCalsavoRow = CType(Me.NewRow,aaUTFTransactionLimitCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {Type, FieldName, FieldValue, Currency, MinAmt, MaxAmt}
                ' Assigning ItemArray sets all six columns in one step, so per-column checks such
                ' as MaxLength run before the row is added.
                rowaaUTFTransactionLimitCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaUTFTransactionLimitCalsavoRow)
                ' The returned row is attached to the table, so later edits through it are tracked
                ' and raise the row events.
                Return rowaaUTFTransactionLimitCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTypeFieldNameFieldValueCurrency(ByVal Type As String, ByVal FieldName As String, ByVal FieldValue As String, ByVal Currency As String) As aaUTFTransactionLimitCalsavoRow
                Return CType(Me.Rows.Find(New Object() {Type, FieldName, FieldValue, Currency}),aaUTFTransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaUTFTransactionLimitCalsavoDataTable = CType(MyBase.Clone,aaUTFTransactionLimitCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaUTFTransactionLimitCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnType = MyBase.Columns("Type")
                Me.columnFieldName = MyBase.Columns("FieldName")
                Me.columnFieldValue = MyBase.Columns("FieldValue")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnMinAmt = MyBase.Columns("MinAmt")
                Me.columnMaxAmt = MyBase.Columns("MaxAmt")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch, so it must only run on a table that has no columns
            ''' yet; adding a column name twice throws a DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that the positional values in
                ' AddaaUTFTransactionLimitCalsavoRow expect.
                Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnFieldName = New DataColumn("FieldName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFieldName)
                Me.columnFieldValue = New DataColumn("FieldValue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFieldValue)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnMinAmt = New DataColumn("MinAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAmt)
                Me.columnMaxAmt = New DataColumn("MaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxAmt)
                ' Passing True makes this unique constraint the table's primary key. That is what
                ' lets FindByTypeFieldNameFieldValueCurrency call Rows.Find, and it rejects a
                ' second row with the same four key values.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnType, Me.columnFieldName, Me.columnFieldValue, Me.columnCurrency}, true))
                ' Every column is required. The string MaxLength values are checked on assignment,
                ' so for example a Type of 51 characters or a Currency of "ABCD" is refused.
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 50
                Me.columnFieldName.AllowDBNull = false
                Me.columnFieldName.MaxLength = 100
                Me.columnFieldValue.AllowDBNull = false
                Me.columnFieldValue.MaxLength = 200
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
                ' The two amount columns are Decimal and may not hold DBNull, so a row cannot be
                ' added with either amount left unset.
                Me.columnMinAmt.AllowDBNull = false
                Me.columnMaxAmt.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFTransactionLimitCalsavoRow() As aaUTFTransactionLimitCalsavoRow
                Return CType(Me.NewRow,aaUTFTransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaUTFTransactionLimitCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaUTFTransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaUTFTransactionLimitCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast holds because every row of this table is created through
                    ' NewRowFromBuilder; e.Action tells handlers whether the change was an add, a
                    ' change or a commit.
                    RaiseEvent aaUTFTransactionLimitCalsavoRowChanged(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFTransactionLimitCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaUTFTransactionLimitCalsavoRowChanging(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFTransactionLimitCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaUTFTransactionLimitCalsavoRowDeleted(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFTransactionLimitCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFTransactionLimitCalsavoRowDeleting(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFTransactionLimitCalsavoRow(ByVal row As aaUTFTransactionLimitCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance is built only to read its Namespace and to write out
                ' its schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data; Lax validates them only where a
                ' definition is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The diffgram wildcard has MinOccurs 1 and keeps the default MaxOccurs of 1, so
                ' exactly one diffgram element is expected after the optional schema.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a reader of the schema tell
                ' which dataset and which table class the type belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFTransactionLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for this target
                ' namespace. Each one is written out and compared with dsSchema; if one is
                ' identical, the function returns early and nothing is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' bytes left over from a longer schema written on an earlier pass.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most candidates cheaply. For
                            ' example, a 2048-byte dsSchema is compared byte by byte only with
                            ' candidates that are also 2048 bytes long.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing the schemas left their
                                ' positions at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream; the loop stops at the
                                ' first unequal pair or when s1 reaches its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the two written schemas
                                ' are the same, so the existing entry is kept and nothing is
                                ' added.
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
                ' Reached when xs has no schema for the namespace, or when none of those schemas
                ' matched; a differing schema with the same target namespace then sits in the set
                ' alongside this one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable,  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class UTFEntryViewDataTable
            Inherits TypedTableBase(Of UTFEntryViewRow)
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so column setup is treated as one
            ''' initialization of the new table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "UTFEntryView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name; for example, "en-US" on both the table and the
                ' dataset leaves this table on the inherited locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the dataset's settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field bound by InitClass or InitVars; before either
            ''' has run on an instance, the property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFOrderIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFOrderID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As DataColumn
                Get
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            ''' <summary>
            ''' The accessors return the table's own column objects, so changes a caller makes to
            ''' one, such as its Caption or DefaultValue, change this table's schema directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpSettleDateColumn() As DataColumn
                Get
                    Return Me.columnExpSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleMethodColumn() As DataColumn
                Get
                    Return Me.columnSettleMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Reading these properties does not look columns up by name; after a Clone that
            ''' skipped InitVars they would still return the source table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReconKeyColumn() As DataColumn
                Get
                    Return Me.columnReconKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderUnitColumn() As DataColumn
                Get
                    Return Me.columnOrderUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderProceedColumn() As DataColumn
                Get
                    Return Me.columnOrderProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            ''' <summary>
            ''' GrossProceed, TranCost and NetProceed are separate columns; nothing in these
            ''' accessors derives one from the others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As DataColumn
                Get
                    Return Me.columnTranCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this returns the stored column field as it is, with no
            ''' check that the column is still part of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
