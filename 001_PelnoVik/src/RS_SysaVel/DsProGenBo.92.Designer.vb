Option Strict Off
Option Explicit On

Namespace RS_SysaVel
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RENNOTIA_DailyTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RENNOTIA_DailyTransactionRow)
            
            Private columnType As Global.System.Data.DataColumn
            
            Private _columnCustody_A_C As Global.System.Data.DataColumn
            
            Private columnRefNo As Global.System.Data.DataColumn
            
            Private columnISIN As Global.System.Data.DataColumn
            
            Private columnNo_of_Shares As Global.System.Data.DataColumn
            
            Private columnTrade_Date As Global.System.Data.DataColumn
            
            Private columnSett_Date As Global.System.Data.DataColumn
            
            Private columnPRICE As Global.System.Data.DataColumn
            
            Private columnNet_Sett_Amount As Global.System.Data.DataColumn
            
            Private columnNon_Billable As Global.System.Data.DataColumn
            
            Private columnGlobal_Agent As Global.System.Data.DataColumn
            
            Private _columnBuyer___Seller As Global.System.Data.DataColumn
            
            Private columnClearing_Broker As Global.System.Data.DataColumn
            
            Private columnPSET As Global.System.Data.DataColumn
            
            Private columnSTAMPDUTY As Global.System.Data.DataColumn
            
            Private columnBROKERAGE As Global.System.Data.DataColumn
            
            Private columnGST_BROKERAGE As Global.System.Data.DataColumn
            
            Private columnCLEARING_FEE As Global.System.Data.DataColumn
            
            Private columnGST_CLEARING_FEES As Global.System.Data.DataColumn
            
            Private columnINTEREST_AMT_ACCRUED As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me._columnCustody_A_C = New Global.System.Data.DataColumn("Custody A/C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCustody_A_C")
                Me._columnCustody_A_C.ExtendedProperties.Add("Generator_UserColumnName", "Custody A/C")
                MyBase.Columns.Add(Me._columnCustody_A_C)
                Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefNo)
                Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                Me.columnNo_of_Shares = New Global.System.Data.DataColumn("No of Shares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNo_of_Shares)
                Me.columnTrade_Date = New Global.System.Data.DataColumn("Trade Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrade_Date)
                Me.columnSett_Date = New Global.System.Data.DataColumn("Sett Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSett_Date)
                Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRICE)
                Me.columnNet_Sett_Amount = New Global.System.Data.DataColumn("Net Sett Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNet_Sett_Amount)
                Me.columnNon_Billable = New Global.System.Data.DataColumn("Non Billable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNon_Billable)
                Me.columnGlobal_Agent = New Global.System.Data.DataColumn("Global Agent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGlobal_Agent)
                Me._columnBuyer___Seller = New Global.System.Data.DataColumn("Buyer / Seller", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBuyer___Seller")
                Me._columnBuyer___Seller.ExtendedProperties.Add("Generator_UserColumnName", "Buyer / Seller")
                MyBase.Columns.Add(Me._columnBuyer___Seller)
                Me.columnClearing_Broker = New Global.System.Data.DataColumn("Clearing Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearing_Broker)
                Me.columnPSET = New Global.System.Data.DataColumn("PSET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPSET)
                Me.columnSTAMPDUTY = New Global.System.Data.DataColumn("STAMPDUTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTAMPDUTY)
                Me.columnBROKERAGE = New Global.System.Data.DataColumn("BROKERAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBROKERAGE)
                Me.columnGST_BROKERAGE = New Global.System.Data.DataColumn("GST BROKERAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_BROKERAGE)
                Me.columnCLEARING_FEE = New Global.System.Data.DataColumn("CLEARING FEE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLEARING_FEE)
                Me.columnGST_CLEARING_FEES = New Global.System.Data.DataColumn("GST CLEARING FEES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST_CLEARING_FEES)
                Me.columnINTEREST_AMT_ACCRUED = New Global.System.Data.DataColumn("INTEREST_AMT_ACCRUED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTEREST_AMT_ACCRUED)
                Me.columnType.ReadOnly = true
                Me.columnType.MaxLength = 1
                Me._columnCustody_A_C.ReadOnly = true
                Me._columnCustody_A_C.MaxLength = 21
                Me.columnRefNo.ReadOnly = true
                Me.columnRefNo.MaxLength = 19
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RENNOTIA_DailyTransactionRow() As sp_RENNOTIA_DailyTransactionRow
                Return CType(Me.NewRow,sp_RENNOTIA_DailyTransactionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RENNOTIA_DailyTransactionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RENNOTIA_DailyTransactionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanged(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowChanging(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleted(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RENNOTIA_DailyTransactionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RENNOTIA_DailyTransactionRowDeleting(Me, New sp_RENNOTIA_DailyTransactionRowChangeEvent(CType(e.Row,sp_RENNOTIA_DailyTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RENNOTIA_DailyTransactionRow(ByVal row As sp_RENNOTIA_DailyTransactionRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RENNOTIA_DailyTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_BBG_ZALRORENTranBndEqtCisDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranBndEqtCisRow)
            
            Private columnSecurity As Global.System.Data.DataColumn
            
            Private columnSide As Global.System.Data.DataColumn
            
            Private columnQuantity As Global.System.Data.DataColumn
            
            Private columnAccount As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            Private columnBroker As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_BBG_ZALRORENTranBndEqtCis"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecurity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SideColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSide
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnQuantity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBroker
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BBG_ZALRORENTranBndEqtCisRow
                Get
                    Return CType(Me.Rows(index),sp_BBG_ZALRORENTranBndEqtCisRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanging As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowChanged As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleting As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BBG_ZALRORENTranBndEqtCisRowDeleted As sp_BBG_ZALRORENTranBndEqtCisRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BBG_ZALRORENTranBndEqtCisRow(ByVal Security As String, ByVal Side As String, ByVal Quantity As Decimal, ByVal Account As String, ByVal Price As Double, ByVal Broker As String) As sp_BBG_ZALRORENTranBndEqtCisRow
                Dim rowsp_BBG_ZALRORENTranBndEqtCisRow As sp_BBG_ZALRORENTranBndEqtCisRow = CType(Me.NewRow,sp_BBG_ZALRORENTranBndEqtCisRow)
                Dim columnValuesArray() As Object = New Object() {Security, Side, Quantity, Account, Price, Broker}
                rowsp_BBG_ZALRORENTranBndEqtCisRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BBG_ZALRORENTranBndEqtCisRow)
                Return rowsp_BBG_ZALRORENTranBndEqtCisRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_BBG_ZALRORENTranBndEqtCisDataTable = CType(MyBase.Clone,sp_BBG_ZALRORENTranBndEqtCisDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_BBG_ZALRORENTranBndEqtCisDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
