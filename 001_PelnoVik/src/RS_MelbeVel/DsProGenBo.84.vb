' Defines part of the typed DataSet DsProGenBo, with two strongly typed tables whose rows are
' exposed as typed row classes. For the first table, InitClass builds twenty columns in a fixed
' order and then applies their constraints. The typed row factory, the row-event overrides and the
' XML schema provider sit on top of that column set. The second table shows the lifecycle: the
' public constructor sets the name and runs InitClass inside BeginInit/EndInit, while
' deserialization and Clone call InitVars to rebind the column fields by name. GetTypedTableSchema
' adds the dataset schema to a schema set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
        Inherits TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinals, so any positional
            ' access such as ItemArray depends on it.
            Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            ' A name with a slash and spaces can't be a field identifier, so the field gets a
            ' leading underscore. The extended properties record both the field name and the
            ' displayed column name.
            Me._columnCustody_A_C = New DataColumn("Custody A/C", GetType(String), Nothing, System.Data.MappingType.Element)
            Me._columnCustody_A_C.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCustody_A_C")
            Me._columnCustody_A_C.ExtendedProperties.Add("Generator_UserColumnName", "Custody A/C")
            MyBase.Columns.Add(Me._columnCustody_A_C)
            Me.columnRefNo = New DataColumn("RefNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnISIN = New DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISIN)
            ' Share count and settlement amount use Decimal, but PRICE below uses Double, so price
            ' arithmetic follows binary floating-point rounding.
            Me.columnNo_of_Shares = New DataColumn("No of Shares", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_of_Shares)
            Me.columnTrade_Date = New DataColumn("Trade Date", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Date)
            Me.columnSett_Date = New DataColumn("Sett Date", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSett_Date)
            Me.columnPRICE = New DataColumn("PRICE", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE)
            Me.columnNet_Sett_Amount = New DataColumn("Net Sett Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Sett_Amount)
            Me.columnNon_Billable = New DataColumn("Non Billable", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNon_Billable)
            Me.columnGlobal_Agent = New DataColumn("Global Agent", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobal_Agent)
            Me._columnBuyer___Seller = New DataColumn("Buyer / Seller", GetType(String), Nothing, System.Data.MappingType.Element)
            Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBuyer___Seller")
            Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_UserColumnName", "Buyer / Seller")
            MyBase.Columns.Add(Me._columnBuyer___Seller)
            Me.columnClearing_Broker = New DataColumn("Clearing Broker", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearing_Broker)
            Me.columnPSET = New DataColumn("PSET", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSET)
            Me.columnSTAMPDUTY = New DataColumn("STAMPDUTY", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMPDUTY)
            Me.columnBROKERAGE = New DataColumn("BROKERAGE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROKERAGE)
            ' Both GST columns and INTEREST_AMT_ACCRUED are typed Integer, so they hold whole
            ' numbers while the amounts they sit beside are Decimal.
            Me.columnGST_BROKERAGE = New DataColumn("GST BROKERAGE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_BROKERAGE)
            Me.columnCLEARING_FEE = New DataColumn("CLEARING FEE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLEARING_FEE)
            Me.columnGST_CLEARING_FEES = New DataColumn("GST CLEARING FEES", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_CLEARING_FEES)
            Me.columnINTEREST_AMT_ACCRUED = New DataColumn("INTEREST_AMT_ACCRUED", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTEREST_AMT_ACCRUED)
            ' Constraints are applied only after every column exists. A ReadOnly column can take a
            ' value while its row is new, but it can't be changed once the row is in the table. A
            ' string longer than MaxLength is rejected, so Type accepts only single-character
            ' values.
            Me.columnType.ReadOnly = true
            Me.columnType.MaxLength = 1
            Me._columnCustody_A_C.ReadOnly = true
            Me._columnCustody_A_C.MaxLength = 21
            Me.columnRefNo.ReadOnly = true
            Me.columnRefNo.MaxLength = 19
            ' ISIN, STAMPDUTY, BROKERAGE and CLEARING_FEE are the four columns not marked
            ' ReadOnly, and they are also the four that refuse DBNull. A row must therefore carry
            ' a value in each before it can be added.
            Me.columnISIN.AllowDBNull = false
            Me.columnISIN.MaxLength = 50
            Me.columnNo_of_Shares.ReadOnly = true
            Me.columnTrade_Date.ReadOnly = true
            Me.columnTrade_Date.MaxLength = 30
            Me.columnSett_Date.ReadOnly = true
            Me.columnSett_Date.MaxLength = 30
            Me.columnPRICE.ReadOnly = true
            Me.columnNet_Sett_Amount.ReadOnly = true
            Me.columnNon_Billable.ReadOnly = true
            Me.columnNon_Billable.MaxLength = 1
            Me.columnGlobal_Agent.ReadOnly = true
            Me.columnGlobal_Agent.MaxLength = 8
            Me._columnBuyer___Seller.ReadOnly = true
            Me._columnBuyer___Seller.MaxLength = 1
            Me.columnClearing_Broker.ReadOnly = true
            Me.columnClearing_Broker.MaxLength = 1
            Me.columnPSET.ReadOnly = true
            Me.columnPSET.MaxLength = 8
            Me.columnSTAMPDUTY.AllowDBNull = false
            Me.columnBROKERAGE.AllowDBNull = false
            Me.columnGST_BROKERAGE.ReadOnly = true
            Me.columnCLEARING_FEE.AllowDBNull = false
            Me.columnGST_CLEARING_FEES.ReadOnly = true
            Me.columnINTEREST_AMT_ACCRUED.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_RENNOTIA_DailyTransactionRow() As sp_RENNOTIA_DailyTransactionRow
            ' NewRow creates its row through NewRowFromBuilder, so this cast holds. The returned
            ' row stays detached until it is added to Rows.
            Return CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this factory for every row it creates, which is why rows read back
            ' from this table are the typed class.
            Return New sp_RENNOTIA_DailyTransactionRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it when it builds row
            ' arrays.
            Return GetType(sp_RENNOTIA_DailyTransactionRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the same action.
            ' The cast is valid because every row here comes from NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_RENNOTIA_DailyTransactionRowChanged(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Fires before a change is committed, so subscribers see the row in its pending state.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_RENNOTIA_DailyTransactionRowChanging(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion, when the row's current values may no longer be readable.
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleted(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleting(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
            ' Rows.Remove takes the row out of the collection at once rather than marking it
            ' Deleted, so no pending deletion stays behind for an update pass.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            ' Builds the XML type for this table: a sequence of two wildcards plus fixed namespace
            ' and tableTypeName attributes. A serializer uses these to tie the XML back to this
            ' typed table.
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace,
            ' which leaves room for an inline schema. Decimal.MaxValue stands for unbounded here.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, where
            ' the row data is carried.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fresh DsProGenBo is built only to read its namespace and schema, so the fixed
            ' attribute always matches the dataset's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_RENNOTIA_DailyTransactionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is serialized and compared with each schema already in the set
            ' under the same target namespace, so that an equal copy is not added twice.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Truncating s2 before each candidate keeps bytes from an earlier, longer
                        ' schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap pre-check; only streams of equal size are
                        ' compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while s1 has bytes left and each byte
                            ' pair agrees. For example, two 10-byte streams that differ at the
                            ' fourth byte stop with s1 at position 4, so the outer loop moves on
                            ' to the next schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding dsSchema to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set has no schema for this namespace or no candidate matched, so
            ' the dataset schema is registered exactly here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_BBG_ZALRORENTranBndEqtCisDataTable
        Inherits TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the columns and constraints are set up as
            ' one initialization.
            MyBase.New
            Me.TableName = "sp_BBG_ZALRORENTranBndEqtCis"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Builds a typed table from an untyped one, copying its name and settings but not its
            ' columns or rows. The table passed in must belong to a DataSet, because table.DataSet
            ' is dereferenced below.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's. Otherwise the new table keeps following its DataSet's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by object identity.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then points the typed fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityColumn() As DataColumn
            Get
                ' Each column property returns the field that InitVars or column setup assigned.
                Return Me.columnSecurity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SideColumn() As DataColumn
            Get
                Return Me.columnSide
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountColumn() As DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerColumn() As DataColumn
            Get
                Return Me.columnBroker
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. Browsable(false) keeps it out of design-time property
                ' grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranBndEqtCisRow
            Get
                ' An out-of-range index throws from Rows. The cast holds because rows are created
                ' as the typed class.
                Return CType(Me.Rows(index),sp_BBG_ZALRORENTranBndEqtCisRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, so handlers receive the row as
        ''' sp_BBG_ZALRORENTranBndEqtCisRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanging As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanged As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleting As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleted As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
            ' Rows.Add raises an error if the row already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal Security As String, ByVal Side As String, ByVal Quantity As Decimal, ByVal Account As String, ByVal Price As Double, ByVal Broker As String) As sp_BBG_ZALRORENTranBndEqtCisRow
            ' Values go in by position through ItemArray, so the parameter order must match the
            ' column order. For example, calling with ("S","B",100D,"A","12.5","K") puts 100 in
            ' Quantity, ordinal 2, and 12.5 in Price, ordinal 4.
            Dim rowsp_BBG_ZALRORENTranBndEqtCisRow As sp_BBG_ZALRORENTranBndEqtCisRow = CType(Me.NewRow,sp_BBG_ZALRORENTranBndEqtCisRow)
            Dim columnValuesArray() As Object = New Object() {Security, Side, Quantity, Account, Price, Broker}
            rowsp_BBG_ZALRORENTranBndEqtCisRow.ItemArray = columnValuesArray
            ' Constraint or type checks fail here or at the ItemArray assignment, before the row
            ' is returned.
            Me.Rows.Add(rowsp_BBG_ZALRORENTranBndEqtCisRow)
            Return rowsp_BBG_ZALRORENTranBndEqtCisRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the copy through CreateInstance, so the cast to the typed
            ' table succeeds. It copies the schema but not the rows.
            Dim cln As sp_BBG_ZALRORENTranBndEqtCisDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranBndEqtCisDataTable)
            ' Rebinds the clone's column fields to its own columns by name, so they don't point at
            ' the original table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a new empty table of this type, as
            ' during Clone.
            Return New sp_BBG_ZALRORENTranBndEqtCisDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A column that doesn't exist under that exact name
            ' leaves its field as Nothing, and the matching column property then returns Nothing.
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnSide = MyBase.Columns("Side")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnBroker = MyBase.Columns("Broker")
        End Sub
        
    End Class
    
End Class
End Namespace
