' Defines part of the DsProGenBo DataSet: the schema hook of one typed table and a second typed
' table with twenty columns whose names contain spaces and slashes. GetTypedTableSchema gives XML
' serialization a table type that points at the whole DataSet schema, adding that schema to the
' caller's set only when a byte-identical copy is not already there. The second table is built
' either empty, running InitClass between BeginInit and EndInit, or from an existing table's
' settings. InitVars fills cached column fields by name, and the Column properties return them.
' Clone and the serialization constructor call InitVars again so those fields point at the new
' instance's columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionDataTable
        Inherits TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
        
        ''' <summary>
        ''' Returns a complex type that names this table by the DataSet namespace and its table type
        ''' name instead of listing columns. As a side effect it adds the DataSet's schema to xs
        ''' unless an identical copy is already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The type's content is only a wildcard sequence plus two fixed attributes; the real
            ' column layout lives in the DataSet schema added to xs below.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DsProGenBo is created only to read its Namespace and its serializable
            ' schema; none of its data is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First wildcard allows zero or more elements from the XML Schema namespace, checked
            ' laxly, so an inline schema may come before the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard requires one element from the diffgram namespace (MinOccurs 1,
            ' default MaxOccurs 1), which carries the rows along with their change state.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the DataSet's namespace so a reader can tie this table type back to the
            ' schema that defines its columns.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_CYSATIX_DailyPositionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only an existing schema with the same target namespace could be a duplicate. With no
            ' such schema the comparison is skipped and the DataSet schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate schema is then
                    ' written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' bytes left over from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop runs
                        ' only when the written sizes match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while their bytes agree and stops at the first
                            ' mismatch or the end of s1. For example, two 1200-byte schemas that
                            ' differ at offset 299 stop with s1.Position at 300, so the check
                            ' below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means all bytes matched. The identical
                            ' schema is already in xs, so the type is returned without adding a
                            ' second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return inside the loop, so both
                    ' memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or none matched byte for byte. A
            ' differing schema with the same namespace does not stop this Add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
        Inherits TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
        
        ''' <summary>
        ''' Each of the twenty fields from here on is assigned by InitVars from a column looked up
        ''' by name, and read back by the Column property of the same stem.
        ''' </summary>
        Private columnType As DataColumn
        
        ''' <summary>
        ''' Backs the column named "Custody A/C"; the space and slash in that name become
        ''' underscores here.
        ''' </summary>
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
        
        ''' <summary>
        ''' Backs the column named "Buyer / Seller"; the three underscores stand for the space,
        ''' slash and space in that name.
        ''' </summary>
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
        ''' Creates an empty table named sp_RENNOTIA_DailyTransaction. Running InitClass between
        ''' BeginInit and EndInit makes its setup one initialization batch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_RENNOTIA_DailyTransaction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes settings, not columns or rows, from an existing table. Name, prefix and minimum
        ''' capacity are always copied. Case sensitivity, locale and namespace are copied only where
        ''' the source table differs from its DataSet, so otherwise inherited values are kept. The
        ''' source table must belong to a DataSet, because its settings are read through
        ''' table.DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects.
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
        ''' The base constructor restores the table from serialized data. InitVars then binds the
        ''' cached fields to the restored columns; without it every Column property would return
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like every Column property below, this returns the field cached by InitVars, so it
        ''' reflects the table's columns only after InitVars has run for this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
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
        ''' Same as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
        ''' Throws if index is outside 0 to Count - 1. The cast fails for a row that is not a
        ''' sp_RENNOTIA_DailyTransactionRow.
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
        
        ''' <summary>
        ''' Adds a row that already exists. Under DataRowCollection.Add's rules, the row must come
        ''' from this table's NewRow and must not already be attached to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from twenty values and adds it. The values are assigned by position through
        ''' ItemArray, so their order must match the table's column order: Type goes into column 0
        ''' and INTEREST_AMT_ACCRUED into the last. A value that cannot be converted to its column's
        ''' type throws before the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_RENNOTIA_DailyTransactionRow(ByVal Type As String, ByVal _Custody_A_C As String, ByVal RefNo As String, ByVal ISIN As String, ByVal No_of_Shares As Decimal, ByVal Trade_Date As String, ByVal Sett_Date As String, ByVal PRICE As Double, ByVal Net_Sett_Amount As Decimal, ByVal Non_Billable As String, ByVal Global_Agent As String, ByVal _Buyer___Seller As String, ByVal Clearing_Broker As String, ByVal PSET As String, ByVal STAMPDUTY As Decimal, ByVal BROKERAGE As Decimal, ByVal GST_BROKERAGE As Integer, ByVal CLEARING_FEE As Decimal, ByVal GST_CLEARING_FEES As Integer, ByVal INTEREST_AMT_ACCRUED As Integer) As sp_RENNOTIA_DailyTransactionRow
            ' The cast expects NewRow to produce a sp_RENNOTIA_DailyTransactionRow; any other row
            ' type makes it throw.
            Dim rowsp_RENNOTIA_DailyTransactionRow As sp_RENNOTIA_DailyTransactionRow = CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
            Dim columnValuesArray() As Object = New Object() {Type, _Custody_A_C, RefNo, ISIN, No_of_Shares, Trade_Date, Sett_Date, PRICE, Net_Sett_Amount, Non_Billable, Global_Agent, _Buyer___Seller, Clearing_Broker, PSET, STAMPDUTY, BROKERAGE, GST_BROKERAGE, CLEARING_FEE, GST_CLEARING_FEES, INTEREST_AMT_ACCRUED}
            rowsp_RENNOTIA_DailyTransactionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_RENNOTIA_DailyTransactionRow)
            Return rowsp_RENNOTIA_DailyTransactionRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure through CreateInstance. InitVars then points the
        ''' cached fields at the clone's own columns instead of leaving them unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_RENNOTIA_DailyTransactionDataTable = CType(MyBase.Clone,sp_RENNOTIA_DailyTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy to make a new instance. Returning this typed class is
        ''' what lets the cast in Clone succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_RENNOTIA_DailyTransactionDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its display name. The DataColumnCollection string indexer
        ''' returns Nothing for an absent name, so renaming a column leaves its field Nothing
        ''' instead of throwing here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnType = MyBase.Columns("Type")
            ' Names such as "Custody A/C" and "Buyer / Seller" must match the column names
            ' exactly, including spaces and slashes, or the lookup finds nothing.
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
