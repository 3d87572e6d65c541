Option Strict Off
Option Explicit On

Namespace RS_AssetClassPricingService
Partial Public Class DsProGenAc
    Inherits Global.System.Data.DataSet
    
    Private tableBoAAAACFundStrategy As BoAAAACFundStrategyDataTable
    
    Private tableBoAAAACUnitPricingTrn As BoAAAACUnitPricingTrnDataTable
    
    Private tableaaAAAACFundCalsavo As aaAAAACFundCalsavoDataTable
    
    Private tablepBoAAAACPricingTrnMainRec As pBoAAAACPricingTrnMainRecDataTable
    
    Private tablesp_GetUFundGAV As sp_GetUFundGAVDataTable
    
    Private tableBoAAAACAssetUnitHoldingHst As BoAAAACAssetUnitHoldingHstDataTable
    
    Private tablesp_GetACPoolDetails As sp_GetACPoolDetailsDataTable
    
    Private tableBoAAAACPoolPriceCalsavo As BoAAAACPoolPriceCalsavoDataTable
    
    Private tablepBoAAAACUnitPricingTrnSelectNAVNStrategy As pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable
    
    Private tablesp_CalcACPoolPrice As sp_CalcACPoolPriceDataTable
    
    Private tablepBoAAAACFundPoolAssignedGroupByPoolID As pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
    
    Private tableBoAAAACPoolDataTrn As BoAAAACPoolDataTrnDataTable
    
    Private tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy As pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
    
    Private tableBoAAAACFundPoolAssigned As BoAAAACFundPoolAssignedDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProGenAc"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenAc.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBoAAAACFundStrategy = New BoAAAACFundStrategyDataTable()
        MyBase.Tables.Add(Me.tableBoAAAACFundStrategy)
        Me.tableBoAAAACUnitPricingTrn = New BoAAAACUnitPricingTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAACUnitPricingTrn)
        Me.tableaaAAAACFundCalsavo = New aaAAAACFundCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaAAAACFundCalsavo)
        Me.tablepBoAAAACPricingTrnMainRec = New pBoAAAACPricingTrnMainRecDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAACPricingTrnMainRec)
        Me.tablesp_GetUFundGAV = New sp_GetUFundGAVDataTable()
        MyBase.Tables.Add(Me.tablesp_GetUFundGAV)
        Me.tableBoAAAACAssetUnitHoldingHst = New BoAAAACAssetUnitHoldingHstDataTable()
        MyBase.Tables.Add(Me.tableBoAAAACAssetUnitHoldingHst)
        Me.tablesp_GetACPoolDetails = New sp_GetACPoolDetailsDataTable()
        MyBase.Tables.Add(Me.tablesp_GetACPoolDetails)
        Me.tableBoAAAACPoolPriceCalsavo = New BoAAAACPoolPriceCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAACPoolPriceCalsavo)
        Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy = New pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy)
        Me.tablesp_CalcACPoolPrice = New sp_CalcACPoolPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_CalcACPoolPrice)
        Me.tablepBoAAAACFundPoolAssignedGroupByPoolID = New pBoAAAACFundPoolAssignedGroupByPoolIDDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAACFundPoolAssignedGroupByPoolID)
        Me.tableBoAAAACPoolDataTrn = New BoAAAACPoolDataTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAACPoolDataTrn)
        Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy = New pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAACUnitPricingTrnSelectACTrnNStrategy)
        Me.tableBoAAAACFundPoolAssigned = New BoAAAACFundPoolAssignedDataTable()
        MyBase.Tables.Add(Me.tableBoAAAACFundPoolAssigned)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAACFundStrategy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAACUnitPricingTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaAAAACFundCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoAAAACPricingTrnMainRec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetUFundGAV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAACAssetUnitHoldingHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GetACPoolDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAACPoolPriceCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoAAAACUnitPricingTrnSelectNAVNStrategy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_CalcACPoolPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoAAAACFundPoolAssignedGroupByPoolID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAACPoolDataTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoAAAACUnitPricingTrnSelectACTrnNStrategy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAACFundPoolAssigned() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsProGenAc = New DsProGenAc()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAACFundStrategyDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAACFundStrategyRow)
        
        Private columnStrategyDate As Global.System.Data.DataColumn
        
        Private columnuFundCode As Global.System.Data.DataColumn
        
        Private columnCashPool As Global.System.Data.DataColumn
        
        Private columnPool2 As Global.System.Data.DataColumn
        
        Private columnPool3 As Global.System.Data.DataColumn
        
        Private columnPool4 As Global.System.Data.DataColumn
        
        Private columnPool5 As Global.System.Data.DataColumn
        
        Private columnPool6 As Global.System.Data.DataColumn
        
        Private columnPool7 As Global.System.Data.DataColumn
        
        Private columnPool8 As Global.System.Data.DataColumn
        
        Private columnPool9 As Global.System.Data.DataColumn
        
        Private columnPool10 As Global.System.Data.DataColumn
        
        Private columnExtraPool As Global.System.Data.DataColumn
        
        Private columnPoolTotal As Global.System.Data.DataColumn
        
        Private columnCloseFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAACFundStrategy"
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
        Public ReadOnly Property StrategyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrategyDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property uFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pool10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PoolTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoolTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseFlag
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
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAACFundStrategyRow
            Get
                Return CType(Me.Rows(index),BoAAAACFundStrategyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACFundStrategyRowChanging As BoAAAACFundStrategyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACFundStrategyRowChanged As BoAAAACFundStrategyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACFundStrategyRowDeleting As BoAAAACFundStrategyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACFundStrategyRowDeleted As BoAAAACFundStrategyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAACFundStrategyRow(ByVal row As BoAAAACFundStrategyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAACFundStrategyRow(ByVal StrategyDate As Date, ByVal uFundCode As String, ByVal CashPool As Double, ByVal Pool2 As Double, ByVal Pool3 As Double, ByVal Pool4 As Double, ByVal Pool5 As Double, ByVal Pool6 As Double, ByVal Pool7 As Double, ByVal Pool8 As Double, ByVal Pool9 As Double, ByVal Pool10 As Double, ByVal ExtraPool As String, ByVal PoolTotal As Double, ByVal CloseFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAACFundStrategyRow
            Dim rowBoAAAACFundStrategyRow As BoAAAACFundStrategyRow = CType(Me.NewRow,BoAAAACFundStrategyRow)
            Dim columnValuesArray() As Object = New Object() {StrategyDate, uFundCode, CashPool, Pool2, Pool3, Pool4, Pool5, Pool6, Pool7, Pool8, Pool9, Pool10, ExtraPool, PoolTotal, CloseFlag, KeyInDate, KeyInBy}
            rowBoAAAACFundStrategyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAACFundStrategyRow)
            Return rowBoAAAACFundStrategyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByStrategyDateuFundCode(ByVal StrategyDate As Date, ByVal uFundCode As String) As BoAAAACFundStrategyRow
            Return CType(Me.Rows.Find(New Object() {StrategyDate, uFundCode}),BoAAAACFundStrategyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAACFundStrategyDataTable = CType(MyBase.Clone,BoAAAACFundStrategyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAACFundStrategyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStrategyDate = MyBase.Columns("StrategyDate")
            Me.columnuFundCode = MyBase.Columns("uFundCode")
            Me.columnCashPool = MyBase.Columns("CashPool")
            Me.columnPool2 = MyBase.Columns("Pool2")
            Me.columnPool3 = MyBase.Columns("Pool3")
            Me.columnPool4 = MyBase.Columns("Pool4")
            Me.columnPool5 = MyBase.Columns("Pool5")
            Me.columnPool6 = MyBase.Columns("Pool6")
            Me.columnPool7 = MyBase.Columns("Pool7")
            Me.columnPool8 = MyBase.Columns("Pool8")
            Me.columnPool9 = MyBase.Columns("Pool9")
            Me.columnPool10 = MyBase.Columns("Pool10")
            Me.columnExtraPool = MyBase.Columns("ExtraPool")
            Me.columnPoolTotal = MyBase.Columns("PoolTotal")
            Me.columnCloseFlag = MyBase.Columns("CloseFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
