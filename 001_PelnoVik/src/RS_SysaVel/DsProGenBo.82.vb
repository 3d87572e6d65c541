' Defines part of a typed DataSet with two nested typed tables: one publishes an XML schema type
' for a daily position table, the other holds daily transaction rows with typed column access.
' GetTypedTableSchema builds a schema type for its table and makes sure the DataSet's own schema
' is in the caller's schema set, adding it only when no byte-identical copy is already there. The
' transaction table keeps one cached field per column, and InitVars fills those fields by looking
' up each column by name. InitVars therefore has to run again whenever the columns are rebuilt by
' deserialization or cloning, so the typed properties point at that table's own columns.
Imports System.ComponentModel
Imports System.Xml

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Returns a complex type made of a two-wildcard sequence and two fixed attributes, and
            ''' as a side effect makes sure xs holds the DataSet's schema. That schema is added only
            ''' if its target namespace is absent, or if no schema already filed under that
            ''' namespace serializes to the same bytes. The returned type is the same in both cases.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema; no data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, with lax validation, so an inline schema may come first.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The second wildcard takes elements from the diffgram namespace. MinOccurs 1
                ' makes it required, and MaxOccurs is left at its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute carries the DataSet's namespace, so the emitted
                ' type is tied to this DataSet's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName attribute lets a reader of the schema tell which typed
                ' table the type describes.
                attribute2.FixedValue = "sp_CYSATIX_DailyPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Lookup is by target namespace only, so a schema with the same namespace but
                ' different content still leads to the byte comparison below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim existingSchema As Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and then compared against
                        ' each existing schema in turn.
                        dsSchema.Write(s1)
                        Dim schemaEnumerator As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemaEnumerator.MoveNext
                            existingSchema = CType(schemaEnumerator.Current,Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes from an
                            ' earlier, longer schema cannot linger and skew the length check.
                            s2.SetLength(0)
                            existingSchema.Write(s2)
                            ' Streams of different lengths are skipped without reading bytes. For
                            ' example, a 1200-byte s1 against a 1180-byte s2 goes straight to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because the writes left them at the
                                ' end of their streams.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, so both advance
                                ' together; the loop stops when s1 is exhausted or a pair of bytes
                                ' differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the method
                                ' returns at once and the schema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception thrown while writing
                        ' schemas.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace is absent from xs or when every schema under
                ' it compared unequal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RENNOTIA_DailyTransaction"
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
                ' Locales are compared by their string names rather than as CultureInfo objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field that InitVars assigned, so its value is only
            ''' as current as the last InitVars call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            ''' <summary>
            ''' Members with a leading underscore and repeated underscores map to column names
            ''' containing spaces or a slash. This one maps to "Custody A/C", as InitVars shows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Custody_A_CColumn() As DataColumn
                Get
                    Return Me._columnCustody_A_C
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefNoColumn() As DataColumn
                Get
                    Return Me.columnRefNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property No_of_SharesColumn() As DataColumn
                Get
                    Return Me.columnNo_of_Shares
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Trade_DateColumn() As DataColumn
                Get
                    Return Me.columnTrade_Date
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sett_DateColumn() As DataColumn
                Get
                    Return Me.columnSett_Date
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRICEColumn() As DataColumn
                Get
                    Return Me.columnPRICE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Net_Sett_AmountColumn() As DataColumn
                Get
                    Return Me.columnNet_Sett_Amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Non_BillableColumn() As DataColumn
                Get
                    Return Me.columnNon_Billable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Global_AgentColumn() As DataColumn
                Get
                    Return Me.columnGlobal_Agent
                End Get
            End Property
            
            ''' <summary>
            ''' Maps to the column named "Buyer / Seller": the spaces and the slash each became an
            ''' underscore.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Buyer___SellerColumn() As DataColumn
                Get
                    Return Me._columnBuyer___Seller
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Clearing_BrokerColumn() As DataColumn
                Get
                    Return Me.columnClearing_Broker
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PSETColumn() As DataColumn
                Get
                    Return Me.columnPSET
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property STAMPDUTYColumn() As DataColumn
                Get
                    Return Me.columnSTAMPDUTY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BROKERAGEColumn() As DataColumn
                Get
                    Return Me.columnBROKERAGE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GST_BROKERAGEColumn() As DataColumn
                Get
                    Return Me.columnGST_BROKERAGE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CLEARING_FEEColumn() As DataColumn
                Get
                    Return Me.columnCLEARING_FEE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GST_CLEARING_FEESColumn() As DataColumn
                Get
                    Return Me.columnGST_CLEARING_FEES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property INTEREST_AMT_ACCRUEDColumn() As DataColumn
                Get
                    Return Me.columnINTEREST_AMT_ACCRUED
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count. Browsable(false) keeps it out of designer property grids.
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
            ''' Indexes into Rows and casts the result to the typed row. An out-of-range index fails
            ''' in Rows, and a row of another type would fail the CType cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RENNOTIA_DailyTransactionRow
                Get
                    Return CType(Me.Rows(index),sp_RENNOTIA_DailyTransactionRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanging As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanged As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleting As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleted As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                ' Adds an existing row; DataRowCollection.Add rejects a row that already belongs
                ' to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from 20 typed values. The argument order is the column order,
            ''' because the values are assigned positionally through ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RENNOTIA_DailyTransactionRow( _
                        ByVal Type As String,  _
                        ByVal _Custody_A_C As String,  _
                        ByVal RefNo As String,  _
                        ByVal ISIN As String,  _
                        ByVal No_of_Shares As Decimal,  _
                        ByVal Trade_Date As String,  _
                        ByVal Sett_Date As String,  _
                        ByVal PRICE As Double,  _
                        ByVal Net_Sett_Amount As Decimal,  _
                        ByVal Non_Billable As String,  _
                        ByVal Global_Agent As String,  _
                        ByVal _Buyer___Seller As String,  _
                        ByVal Clearing_Broker As String,  _
                        ByVal PSET As String,  _
                        ByVal STAMPDUTY As Decimal,  _
                        ByVal BROKERAGE As Decimal,  _
                        ByVal GST_BROKERAGE As Integer,  _
                        ByVal CLEARING_FEE As Decimal,  _
                        ByVal GST_CLEARING_FEES As Integer,  _
                        ByVal INTEREST_AMT_ACCRUED As Integer) As sp_RENNOTIA_DailyTransactionRow
                ' NewRow gives a detached row with this table's schema, so setting values before
                ' adding it does not trigger per-column change events on a live row.
                Dim rowsp_RENNOTIA_DailyTransactionRow As sp_RENNOTIA_DailyTransactionRow = CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
                ' Positions here must match column ordinals: Type goes to ordinal 0, PRICE to
                ' ordinal 7 and INTEREST_AMT_ACCRUED to ordinal 19. A value that cannot be
                ' converted to its column's type makes the ItemArray assignment throw, and then
                ' the row is never added.
                Dim columnValuesArray() As Object = New Object() {Type, _Custody_A_C, RefNo, ISIN, No_of_Shares, Trade_Date, Sett_Date, PRICE, Net_Sett_Amount, Non_Billable, Global_Agent, _Buyer___Seller, Clearing_Broker, PSET, STAMPDUTY, BROKERAGE, GST_BROKERAGE, CLEARING_FEE, GST_CLEARING_FEES, INTEREST_AMT_ACCRUED}
                rowsp_RENNOTIA_DailyTransactionRow.ItemArray = columnValuesArray
                ' The row is added only after all its values are set, so constraints are checked
                ' against the complete row.
                Me.Rows.Add(rowsp_RENNOTIA_DailyTransactionRow)
                Return rowsp_RENNOTIA_DailyTransactionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance.
                ' InitVars then looks up the columns by name in the clone, so the clone's typed
                ' properties refer to its own columns.
                Dim cln As sp_RENNOTIA_DailyTransactionDataTable = CType(MyBase.Clone,sp_RENNOTIA_DailyTransactionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a new table of the derived type, for
                ' example during Clone. Without this override the copy would be a plain DataTable
                ' and the cast in Clone would fail.
                Return New sp_RENNOTIA_DailyTransactionDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by exact column name. The DataColumnCollection
            ''' string indexer returns Nothing for a name that is not present, so renaming a column
            ''' without updating this lookup leaves the matching property returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnType = MyBase.Columns("Type")
                ' Column names keep their spaces and punctuation; only the field names were
                ' altered to be valid identifiers.
                Me._columnCustody_A_C = MyBase.Columns("Custody A/C")
                Me.columnRefNo = MyBase.Columns("RefNo")
                Me.columnISIN = MyBase.Columns("ISIN")
                Me.columnNo_of_Shares = MyBase.Columns("No of Shares")
                Me.columnTrade_Date = MyBase.Columns("Trade Date")
                Me.columnSett_Date = MyBase.Columns("Sett Date")
                Me.columnPRICE = MyBase.Columns("PRICE")
                Me.columnNet_Sett_Amount = MyBase.Columns("Net Sett Amount")
                Me.columnNon_Billable = MyBase.Columns("Non Billable")
                Me.columnGlobal_Agent = MyBase.Columns("Global Agent")
                Me._columnBuyer___Seller = MyBase.Columns("Buyer / Seller")
                Me.columnClearing_Broker = MyBase.Columns("Clearing Broker")
                Me.columnPSET = MyBase.Columns("PSET")
                Me.columnSTAMPDUTY = MyBase.Columns("STAMPDUTY")
                Me.columnBROKERAGE = MyBase.Columns("BROKERAGE")
                Me.columnGST_BROKERAGE = MyBase.Columns("GST BROKERAGE")
                Me.columnCLEARING_FEE = MyBase.Columns("CLEARING FEE")
                Me.columnGST_CLEARING_FEES = MyBase.Columns("GST CLEARING FEES")
                ' This one column name already uses underscores, unlike the space-separated names
                ' above, so it must be looked up exactly as written.
                Me.columnINTEREST_AMT_ACCRUED = MyBase.Columns("INTEREST_AMT_ACCRUED")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
