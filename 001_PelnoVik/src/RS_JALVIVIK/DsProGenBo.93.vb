' Builds the XML schema description for the daily-position typed table and defines the strongly
' typed daily-transaction table of the DsProGenBo DataSet. GetTypedTableSchema returns a wrapper
' schema type and registers the DataSet's full schema in the caller's schema set, adding it only
' when no byte-identical copy is already there. The transaction table keeps one cached DataColumn
' field per column, and InitVars fills them by name from the Columns collection. Its serialization
' constructor and Clone call InitVars, so the cached fields always point at the columns the
' instance actually holds. Rows are added either as prepared typed rows or from twenty positional
' values.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Schema provider for XML serialization of the daily-position table. It returns a
            ''' complex type made of a lax wildcard for XSD elements, a required diffgram wildcard
            ''' and two fixed attributes. As a side effect it makes sure the whole DsProGenBo schema
            ''' is present in xs, so the type's content can resolve. It returns the same type object
            ''' whether or not the schema had to be added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace for the fixed attribute and
                ' the serializable schema compared and registered below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the W3C XML Schema
                ' namespace, including none, so an inline schema may precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs is how XmlSchemaAny expresses an unbounded
                ' occurrence count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after any inline schema.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and table type name attributes let a reader match the
                ' serialized content back to this table of this DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CYSATIX_DailyPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds one or more schemas for the DataSet's target
                ' namespace is there a possible duplicate to look for. Otherwise the schema is
                ' added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each existing schema with
                        ' the same target namespace is then serialized into s2 for a byte-level
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so the stream can be reused for every
                            ' candidate schema without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A quick length check skips the byte loop for candidates that cannot
                            ' match. For example, 1200 bytes against 1180 bytes moves straight on
                            ' to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first unequal pair or when s1 is used up. Reaching the end
                                ' of s1 is taken to mean the schemas are identical.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An equivalent schema is already registered, so the method
                                    ' returns without calling xs.Add. This avoids putting a second
                                    ' schema with the same target namespace into the set.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every path out of the comparison.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            ''' <summary>
            ''' Cached references to the table's twenty columns. They are filled by InitVars and
            ''' handed out by the read-only Column properties. Each is Nothing until InitVars runs,
            ''' and it stays Nothing if no column with the matching name exists.
            ''' </summary>
            Private columnType As DataColumn
            
            Private _columnCustody_A_C As DataColumn
            
            Private columnRefNo As DataColumn
            
            Private columnISIN As DataColumn
            
            Private columnNo_of_Shares As DataColumn
            
            Private columnTrade_Date As DataColumn
            
            Private columnSett_Date As DataColumn
            
            Private columnPRICE As DataColumn
            
            Private columnNet_Sett_Amount As DataColumn
            
            Private columnNon_Billable As DataColumn
            
            Private columnGlobal_Agent As DataColumn
            
            Private _columnBuyer___Seller As DataColumn
            
            Private columnClearing_Broker As DataColumn
            
            Private columnPSET As DataColumn
            
            Private columnSTAMPDUTY As DataColumn
            
            Private columnBROKERAGE As DataColumn
            
            Private columnGST_BROKERAGE As DataColumn
            
            Private columnCLEARING_FEE As DataColumn
            
            Private columnGST_CLEARING_FEES As DataColumn
            
            Private columnINTEREST_AMT_ACCRUED As DataColumn
            
            ''' <summary>
            ''' Public constructor for a standalone table. The table name is set before InitClass
            ''' runs, and the BeginInit/EndInit pair defers part of DataTable initialization until
            ''' setup is finished.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RENNOTIA_DailyTransaction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table that takes its settings from an untyped one. CaseSensitive,
            ''' Locale and Namespace are copied only when they differ from the owning DataSet, so
            ''' values inherited from the DataSet stay inherited. Prefix and MinimumCapacity are
            ''' always copied. table.DataSet must not be Nothing, or the comparisons throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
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
            ''' Deserialization constructor. The base constructor rebuilds the columns from the
            ''' serialized data, so InitVars has to run afterwards to point the cached fields at
            ''' those columns. Without it, every Column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its cached field unchanged, so the results are only
            ''' valid after a constructor, Clone or InitVars has set the fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Custody_A_CColumn() As DataColumn
                Get
                    Return Me._columnCustody_A_C
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefNoColumn() As DataColumn
                Get
                    Return Me.columnRefNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property No_of_SharesColumn() As DataColumn
                Get
                    Return Me.columnNo_of_Shares
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Trade_DateColumn() As DataColumn
                Get
                    Return Me.columnTrade_Date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sett_DateColumn() As DataColumn
                Get
                    Return Me.columnSett_Date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRICEColumn() As DataColumn
                Get
                    Return Me.columnPRICE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Net_Sett_AmountColumn() As DataColumn
                Get
                    Return Me.columnNet_Sett_Amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Non_BillableColumn() As DataColumn
                Get
                    Return Me.columnNon_Billable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Global_AgentColumn() As DataColumn
                Get
                    Return Me.columnGlobal_Agent
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Buyer___SellerColumn() As DataColumn
                Get
                    Return Me._columnBuyer___Seller
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Clearing_BrokerColumn() As DataColumn
                Get
                    Return Me.columnClearing_Broker
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PSETColumn() As DataColumn
                Get
                    Return Me.columnPSET
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property STAMPDUTYColumn() As DataColumn
                Get
                    Return Me.columnSTAMPDUTY
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BROKERAGEColumn() As DataColumn
                Get
                    Return Me.columnBROKERAGE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GST_BROKERAGEColumn() As DataColumn
                Get
                    Return Me.columnGST_BROKERAGE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CLEARING_FEEColumn() As DataColumn
                Get
                    Return Me.columnCLEARING_FEE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GST_CLEARING_FEESColumn() As DataColumn
                Get
                    Return Me.columnGST_CLEARING_FEES
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property INTEREST_AMT_ACCRUEDColumn() As DataColumn
                Get
                    Return Me.columnINTEREST_AMT_ACCRUED
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count, which counts rows in every state, including rows
                    ' marked deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RENNOTIA_DailyTransactionRow
                Get
                    ' Index is zero-based. An out-of-range index throws from the Rows collection,
                    ' and the cast fails if a row of another type was ever placed in the table.
                    Return CType(Me.Rows(index),sp_RENNOTIA_DailyTransactionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events use the typed handler delegate, so subscribers get the typed row
            ''' rather than a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanging As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowChanged As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleting As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RENNOTIA_DailyTransactionRowDeleted As sp_RENNOTIA_DailyTransactionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists, usually one made with NewRow on this table. Rows.Add
            ''' rejects a row that belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow creates a detached row with this table's columns and defaults. The cast
                ' relies on this table producing sp_RENNOTIA_DailyTransactionRow instances.
                Dim row As sp_RENNOTIA_DailyTransactionRow = CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
                ' Values are matched to columns purely by position, so the array order must follow
                ' the order of the Columns collection. Type lands in column 0, Custody A/C in
                ' column 1, and INTEREST_AMT_ACCRUED in column 19. Reordering either the
                ' parameters or the columns silently moves data into the wrong fields.
                Dim columnValuesArray() As Object = New Object() {Type, _Custody_A_C, RefNo, ISIN, No_of_Shares, Trade_Date, Sett_Date, PRICE, Net_Sett_Amount, Non_Billable, Global_Agent, _Buyer___Seller, Clearing_Broker, PSET, STAMPDUTY, BROKERAGE, GST_BROKERAGE, CLEARING_FEE, GST_CLEARING_FEES, INTEREST_AMT_ACCRUED}
                ' Setting ItemArray converts each value to its column's data type. A value that
                ' cannot be converted, or an array longer than the column count, makes the
                ' assignment throw before the row is added.
                row.ItemArray = columnValuesArray
                ' The row is attached only after all values are set, so a failed assignment above
                ' leaves the table unchanged.
                Me.Rows.Add(row)
                Return row
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a fresh instance obtained through
                ' CreateInstance, which is why the cast to the typed table succeeds. The clone's
                ' cached column fields start unset, so InitVars must rebind them to the clone's
                ' own columns rather than the original's.
                Dim cln As sp_RENNOTIA_DailyTransactionDataTable = CType(MyBase.Clone,sp_RENNOTIA_DailyTransactionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here makes base operations that build new tables, such
                ' as Clone and Copy, produce this type instead of a plain DataTable.
                Return New sp_RENNOTIA_DailyTransactionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by their schema names, which may contain spaces and
                ' slashes, for example "Custody A/C" for _columnCustody_A_C and "Buyer / Seller"
                ' for _columnBuyer___Seller. A name that does not match returns Nothing, so
                ' renaming a column in the schema requires changing the string here as well.
                Me.columnType = MyBase.Columns("Type")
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
                Me.columnINTEREST_AMT_ACCRUED = MyBase.Columns("INTEREST_AMT_ACCRUED")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
