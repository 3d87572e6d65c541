Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgentAccountHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of _AgentAccountHstRow)
        
        Private columncloseDate As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnPrevCloseDate As Global.System.Data.DataColumn
        
        Private columnlastPaidDate As Global.System.Data.DataColumn
        
        Private columnSaleVolume As Global.System.Data.DataColumn
        
        Private columnSaleVolwComm As Global.System.Data.DataColumn
        
        Private columnSaleComm As Global.System.Data.DataColumn
        
        Private columnSaleAgencyComm As Global.System.Data.DataColumn
        
        Private columnSaleLendingComm As Global.System.Data.DataColumn
        
        Private columnSaleOverrideComm As Global.System.Data.DataColumn
        
        Private columnBaseComm As Global.System.Data.DataColumn
        
        Private columnBaseCommGST As Global.System.Data.DataColumn
        
        Private columnOverrideComm As Global.System.Data.DataColumn
        
        Private columnOverrideCommGST As Global.System.Data.DataColumn
        
        Private columnLendingComm As Global.System.Data.DataColumn
        
        Private columnLendingCommGST As Global.System.Data.DataColumn
        
        Private columnTotalCommEarn As Global.System.Data.DataColumn
        
        Private columnCommGST As Global.System.Data.DataColumn
        
        Private columnCommPaid As Global.System.Data.DataColumn
        
        Private columnCommPaidGST As Global.System.Data.DataColumn
        
        Private columnBFOverrideComm As Global.System.Data.DataColumn
        
        Private columnBFLendingComm As Global.System.Data.DataColumn
        
        Private columnBFBaseComm As Global.System.Data.DataColumn
        
        Private columnBFCommGST As Global.System.Data.DataColumn
        
        Private columnBFCummEarn As Global.System.Data.DataColumn
        
        Private columnBFCummPaid As Global.System.Data.DataColumn
        
        Private columnBFCummPaidGST As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgentAccountHst"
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
        Public ReadOnly Property closeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncloseDate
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
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrevCloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrevCloseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lastPaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaleVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaleVolwCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleVolwComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaleCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaleAgencyCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleAgencyComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaleLendingCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleLendingComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaleOverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleOverrideComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideCommGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LendingCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLendingComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LendingCommGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLendingCommGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCommEarnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCommEarn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommPaidGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommPaidGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFOverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFOverrideComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFLendingCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFLendingComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFBaseCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFBaseComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFCommGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFCommGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFCummEarnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFCummEarn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFCummPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFCummPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFCummPaidGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFCummPaidGST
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentAccountHstRow
            Get
                Return CType(Me.Rows(index),_AgentAccountHstRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAccountHstRowChanging As _AgentAccountHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAccountHstRowChanged As _AgentAccountHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAccountHstRowDeleting As _AgentAccountHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgentAccountHstRowDeleted As _AgentAccountHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgentAccountHstRow(ByVal row As _AgentAccountHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgentAccountHstRow( _
                    ByVal closeDate As Date,  _
                    ByVal qAgentCode As String,  _
                    ByVal Currency As String,  _
                    ByVal PrevCloseDate As Date,  _
                    ByVal lastPaidDate As Date,  _
                    ByVal SaleVolume As Decimal,  _
                    ByVal SaleVolwComm As Decimal,  _
                    ByVal SaleComm As Decimal,  _
                    ByVal SaleAgencyComm As Decimal,  _
                    ByVal SaleLendingComm As Decimal,  _
                    ByVal SaleOverrideComm As Decimal,  _
                    ByVal BaseComm As Decimal,  _
                    ByVal BaseCommGST As Decimal,  _
                    ByVal OverrideComm As Decimal,  _
                    ByVal OverrideCommGST As Decimal,  _
                    ByVal LendingComm As Decimal,  _
                    ByVal LendingCommGST As Decimal,  _
                    ByVal TotalCommEarn As Decimal,  _
                    ByVal CommGST As Decimal,  _
                    ByVal CommPaid As Decimal,  _
                    ByVal CommPaidGST As Decimal,  _
                    ByVal BFOverrideComm As Decimal,  _
                    ByVal BFLendingComm As Decimal,  _
                    ByVal BFBaseComm As Decimal,  _
                    ByVal BFCommGST As Decimal,  _
                    ByVal BFCummEarn As Decimal,  _
                    ByVal BFCummPaid As Decimal,  _
                    ByVal BFCummPaidGST As Decimal,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As _AgentAccountHstRow
            Dim rowget_AgentAccountHstRow As _AgentAccountHstRow = CType(Me.NewRow,_AgentAccountHstRow)
            Dim columnValuesArray() As Object = New Object() {closeDate, qAgentCode, Currency, PrevCloseDate, lastPaidDate, SaleVolume, SaleVolwComm, SaleComm, SaleAgencyComm, SaleLendingComm, SaleOverrideComm, BaseComm, BaseCommGST, OverrideComm, OverrideCommGST, LendingComm, LendingCommGST, TotalCommEarn, CommGST, CommPaid, CommPaidGST, BFOverrideComm, BFLendingComm, BFBaseComm, BFCommGST, BFCummEarn, BFCummPaid, BFCummPaidGST, KeyInBy, KeyInDate}
            rowget_AgentAccountHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowget_AgentAccountHstRow)
            Return rowget_AgentAccountHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycloseDateqAgentCodeCurrency(ByVal closeDate As Date, ByVal qAgentCode As String, ByVal Currency As String) As _AgentAccountHstRow
            Return CType(Me.Rows.Find(New Object() {closeDate, qAgentCode, Currency}),_AgentAccountHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _AgentAccountHstDataTable = CType(MyBase.Clone,_AgentAccountHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _AgentAccountHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncloseDate = MyBase.Columns("closeDate")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnPrevCloseDate = MyBase.Columns("PrevCloseDate")
            Me.columnlastPaidDate = MyBase.Columns("lastPaidDate")
            Me.columnSaleVolume = MyBase.Columns("SaleVolume")
            Me.columnSaleVolwComm = MyBase.Columns("SaleVolwComm")
            Me.columnSaleComm = MyBase.Columns("SaleComm")
            Me.columnSaleAgencyComm = MyBase.Columns("SaleAgencyComm")
            Me.columnSaleLendingComm = MyBase.Columns("SaleLendingComm")
            Me.columnSaleOverrideComm = MyBase.Columns("SaleOverrideComm")
            Me.columnBaseComm = MyBase.Columns("BaseComm")
            Me.columnBaseCommGST = MyBase.Columns("BaseCommGST")
            Me.columnOverrideComm = MyBase.Columns("OverrideComm")
            Me.columnOverrideCommGST = MyBase.Columns("OverrideCommGST")
            Me.columnLendingComm = MyBase.Columns("LendingComm")
            Me.columnLendingCommGST = MyBase.Columns("LendingCommGST")
            Me.columnTotalCommEarn = MyBase.Columns("TotalCommEarn")
            Me.columnCommGST = MyBase.Columns("CommGST")
            Me.columnCommPaid = MyBase.Columns("CommPaid")
            Me.columnCommPaidGST = MyBase.Columns("CommPaidGST")
            Me.columnBFOverrideComm = MyBase.Columns("BFOverrideComm")
            Me.columnBFLendingComm = MyBase.Columns("BFLendingComm")
            Me.columnBFBaseComm = MyBase.Columns("BFBaseComm")
            Me.columnBFCommGST = MyBase.Columns("BFCommGST")
            Me.columnBFCummEarn = MyBase.Columns("BFCummEarn")
            Me.columnBFCummPaid = MyBase.Columns("BFCummPaid")
            Me.columnBFCummPaidGST = MyBase.Columns("BFCummPaidGST")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
    End Class
    
End Class
End Namespace
