Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBoEqtCDSPositionHst = CType(MyBase.Tables("BoEqtCDSPositionHst"),BoEqtCDSPositionHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtCDSPositionHst) Is Nothing) Then
                Me.tableBoEqtCDSPositionHst.InitVars
            End If
        End If
        Me.tableBoEqtDivVoucherTrn = CType(MyBase.Tables("BoEqtDivVoucherTrn"),BoEqtDivVoucherTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtDivVoucherTrn) Is Nothing) Then
                Me.tableBoEqtDivVoucherTrn.InitVars
            End If
        End If
        Me.tableaaEqtBonusFreezeUnitTrn = CType(MyBase.Tables("aaEqtBonusFreezeUnitTrn"),aaEqtBonusFreezeUnitTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaEqtBonusFreezeUnitTrn) Is Nothing) Then
                Me.tableaaEqtBonusFreezeUnitTrn.InitVars
            End If
        End If
        Me.tableDBProcess = CType(MyBase.Tables("DBProcess"),DBProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDBProcess) Is Nothing) Then
                Me.tableDBProcess.InitVars
            End If
        End If
        Me.tableBoEqtCDSPositionMst = CType(MyBase.Tables("BoEqtCDSPositionMst"),BoEqtCDSPositionMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtCDSPositionMst) Is Nothing) Then
                Me.tableBoEqtCDSPositionMst.InitVars
            End If
        End If
        Me.tablepBoEqtEvtDeclareTrnLookUp = CType(MyBase.Tables("pBoEqtEvtDeclareTrnLookUp"),pBoEqtEvtDeclareTrnLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoEqtEvtDeclareTrnLookUp) Is Nothing) Then
                Me.tablepBoEqtEvtDeclareTrnLookUp.InitVars
            End If
        End If
        Me.tablepvaaEqtBonusFreezeUnitTrnView = CType(MyBase.Tables("pvaaEqtBonusFreezeUnitTrnView"),pvaaEqtBonusFreezeUnitTrnViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvaaEqtBonusFreezeUnitTrnView) Is Nothing) Then
                Me.tablepvaaEqtBonusFreezeUnitTrnView.InitVars
            End If
        End If
        Me.tableInvEventLookup = CType(MyBase.Tables("InvEventLookup"),InvEventLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvEventLookup) Is Nothing) Then
                Me.tableInvEventLookup.InitVars
            End If
        End If
        Me.tableBoEqtEvtDeclareManualTrn = CType(MyBase.Tables("BoEqtEvtDeclareManualTrn"),BoEqtEvtDeclareManualTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtEvtDeclareManualTrn) Is Nothing) Then
                Me.tableBoEqtEvtDeclareManualTrn.InitVars
            End If
        End If
        Me.tablepBoEqtEvtDeclareTrnSelectStatus = CType(MyBase.Tables("pBoEqtEvtDeclareTrnSelectStatus"),pBoEqtEvtDeclareTrnSelectStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoEqtEvtDeclareTrnSelectStatus) Is Nothing) Then
                Me.tablepBoEqtEvtDeclareTrnSelectStatus.InitVars
            End If
        End If
        Me.tableBoEqtEvtDeclareTrn = CType(MyBase.Tables("BoEqtEvtDeclareTrn"),BoEqtEvtDeclareTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtEvtDeclareTrn) Is Nothing) Then
                Me.tableBoEqtEvtDeclareTrn.InitVars
            End If
        End If
        Me.tablespGetCorpEvtSplitData = CType(MyBase.Tables("spGetCorpEvtSplitData"),spGetCorpEvtSplitDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetCorpEvtSplitData) Is Nothing) Then
                Me.tablespGetCorpEvtSplitData.InitVars
            End If
        End If
        Me.tableLorvoVexInvEventTrn = CType(MyBase.Tables("LorvoVexInvEventTrn"),LorvoVexInvEventTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexInvEventTrn) Is Nothing) Then
                Me.tableLorvoVexInvEventTrn.InitVars
            End If
        End If
        Me.tableTmpCorpEvent = CType(MyBase.Tables("TmpCorpEvent"),TmpCorpEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpCorpEvent) Is Nothing) Then
                Me.tableTmpCorpEvent.InitVars
            End If
        End If
        Me.tableTELVORALocalDivReceived = CType(MyBase.Tables("TELVORALocalDivReceived"),TELVORALocalDivReceivedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTELVORALocalDivReceived) Is Nothing) Then
                Me.tableTELVORALocalDivReceived.InitVars
            End If
        End If
        Me.tableTELVORALocalDivClaim = CType(MyBase.Tables("TELVORALocalDivClaim"),TELVORALocalDivClaimDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTELVORALocalDivClaim) Is Nothing) Then
                Me.tableTELVORALocalDivClaim.InitVars
            End If
        End If
        Me.tableaaEQTHandlingFeeCalsavo = CType(MyBase.Tables("aaEQTHandlingFeeCalsavo"),aaEQTHandlingFeeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaEQTHandlingFeeCalsavo) Is Nothing) Then
                Me.tableaaEQTHandlingFeeCalsavo.InitVars
            End If
        End If
        Me.tableaaEqtFreezeTrnLog = CType(MyBase.Tables("aaEqtFreezeTrnLog"),aaEqtFreezeTrnLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaEqtFreezeTrnLog) Is Nothing) Then
                Me.tableaaEqtFreezeTrnLog.InitVars
            End If
        End If
        Me.tableBoEqtEvtDecTmp = CType(MyBase.Tables("BoEqtEvtDecTmp"),BoEqtEvtDecTmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoEqtEvtDecTmp) Is Nothing) Then
                Me.tableBoEqtEvtDecTmp.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProEqtBo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProEqtBo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBoEqtCDSPositionHst = New BoEqtCDSPositionHstDataTable()
        MyBase.Tables.Add(Me.tableBoEqtCDSPositionHst)
        Me.tableBoEqtDivVoucherTrn = New BoEqtDivVoucherTrnDataTable()
        MyBase.Tables.Add(Me.tableBoEqtDivVoucherTrn)
        Me.tableaaEqtBonusFreezeUnitTrn = New aaEqtBonusFreezeUnitTrnDataTable()
        MyBase.Tables.Add(Me.tableaaEqtBonusFreezeUnitTrn)
        Me.tableDBProcess = New DBProcessDataTable()
        MyBase.Tables.Add(Me.tableDBProcess)
        Me.tableBoEqtCDSPositionMst = New BoEqtCDSPositionMstDataTable()
        MyBase.Tables.Add(Me.tableBoEqtCDSPositionMst)
        Me.tablepBoEqtEvtDeclareTrnLookUp = New pBoEqtEvtDeclareTrnLookUpDataTable()
        MyBase.Tables.Add(Me.tablepBoEqtEvtDeclareTrnLookUp)
        Me.tablepvaaEqtBonusFreezeUnitTrnView = New pvaaEqtBonusFreezeUnitTrnViewDataTable()
        MyBase.Tables.Add(Me.tablepvaaEqtBonusFreezeUnitTrnView)
        Me.tableInvEventLookup = New InvEventLookupDataTable()
        MyBase.Tables.Add(Me.tableInvEventLookup)
        Me.tableBoEqtEvtDeclareManualTrn = New BoEqtEvtDeclareManualTrnDataTable()
        MyBase.Tables.Add(Me.tableBoEqtEvtDeclareManualTrn)
        Me.tablepBoEqtEvtDeclareTrnSelectStatus = New pBoEqtEvtDeclareTrnSelectStatusDataTable()
        MyBase.Tables.Add(Me.tablepBoEqtEvtDeclareTrnSelectStatus)
        Me.tableBoEqtEvtDeclareTrn = New BoEqtEvtDeclareTrnDataTable()
        MyBase.Tables.Add(Me.tableBoEqtEvtDeclareTrn)
        Me.tablespGetCorpEvtSplitData = New spGetCorpEvtSplitDataDataTable()
        MyBase.Tables.Add(Me.tablespGetCorpEvtSplitData)
        Me.tableLorvoVexInvEventTrn = New LorvoVexInvEventTrnDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexInvEventTrn)
        Me.tableTmpCorpEvent = New TmpCorpEventDataTable()
        MyBase.Tables.Add(Me.tableTmpCorpEvent)
        Me.tableTELVORALocalDivReceived = New TELVORALocalDivReceivedDataTable()
        MyBase.Tables.Add(Me.tableTELVORALocalDivReceived)
        Me.tableTELVORALocalDivClaim = New TELVORALocalDivClaimDataTable()
        MyBase.Tables.Add(Me.tableTELVORALocalDivClaim)
        Me.tableaaEQTHandlingFeeCalsavo = New aaEQTHandlingFeeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaEQTHandlingFeeCalsavo)
        Me.tableaaEqtFreezeTrnLog = New aaEqtFreezeTrnLogDataTable()
        MyBase.Tables.Add(Me.tableaaEqtFreezeTrnLog)
        Me.tableBoEqtEvtDecTmp = New BoEqtEvtDecTmpDataTable()
        MyBase.Tables.Add(Me.tableBoEqtEvtDecTmp)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoEqtCDSPositionHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoEqtDivVoucherTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaEqtBonusFreezeUnitTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDBProcess() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoEqtCDSPositionMst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoEqtEvtDeclareTrnLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepvaaEqtBonusFreezeUnitTrnView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInvEventLookup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoEqtEvtDeclareManualTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoEqtEvtDeclareTrnSelectStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoEqtEvtDeclareTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetCorpEvtSplitData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexInvEventTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTmpCorpEvent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTELVORALocalDivReceived() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTELVORALocalDivClaim() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaEQTHandlingFeeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaEqtFreezeTrnLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoEqtEvtDecTmp() As Boolean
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
        Dim ds As DsProEqtBo = New DsProEqtBo()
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
    Partial Public Class BoEqtCDSPositionHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtCDSPositionHstRow)
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqCDSAcc As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnCummUnits As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoEqtCDSPositionHst"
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
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummUnits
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtCDSPositionHstRow
            Get
                Return CType(Me.Rows(index),BoEqtCDSPositionHstRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoEqtCDSPositionHstRowChanging As BoEqtCDSPositionHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoEqtCDSPositionHstRowChanged As BoEqtCDSPositionHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoEqtCDSPositionHstRowDeleting As BoEqtCDSPositionHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
