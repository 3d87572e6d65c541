Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOTran"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVOTran.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaaDORDAVIOFundGrpAssignCalsavo = New aaDORDAVIOFundGrpAssignCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundGrpAssignCalsavo)
        Me.tableaaDORDAVIOFundTypeCalsavo = New aaDORDAVIOFundTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundTypeCalsavo)
        Me.tableaaDORDAVIOFundCalsavoLookUp = New aaDORDAVIOFundCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundCalsavoLookUp)
        Me.tablev_LorvoVexFundPrefixCalsavo = New v_LorvoVexFundPrefixCalsavoDataTable()
        MyBase.Tables.Add(Me.tablev_LorvoVexFundPrefixCalsavo)
        Me.tablepaaDORDAVIOFundCalsavoList = New paaDORDAVIOFundCalsavoListDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundCalsavoList)
        Me.tablepaaDORDAVIOFundCalsavoLookUp = New paaDORDAVIOFundCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundCalsavoLookUp)
        Me.tablepaaDORDAVIOFundGrpCalsavoLookUp = New paaDORDAVIOFundGrpCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundGrpCalsavoLookUp)
        Me.tableaaDORDAVIOStrategyCalsavo = New aaDORDAVIOStrategyCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStrategyCalsavo)
        Me.tableaaDORDAVIOStrategyStockCalsavo = New aaDORDAVIOStrategyStockCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStrategyStockCalsavo)
        Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange = New aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange)
        Me.tabletbl_aaDORDAVIOFundCALSAVOAll = New tbl_aaDORDAVIOFundCALSAVOAllDataTable()
        MyBase.Tables.Add(Me.tabletbl_aaDORDAVIOFundCALSAVOAll)
        Me.tableaaDORDAVIOFundGrpCalsavo = New aaDORDAVIOFundGrpCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundGrpCalsavo)
        Me.tablepaaDORDAVIOSecurityCalsavoLookUp = New paaDORDAVIOSecurityCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOSecurityCalsavoLookUp)
        Me.tableaaDORDAVIOTaxPayerCalsavo = New aaDORDAVIOTaxPayerCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOTaxPayerCalsavo)
        Me.tableaaDORDAVIOSecurityCalsavo = New aaDORDAVIOSecurityCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSecurityCalsavo)
        Me.tableaaAAAAMLAsdf = New aaAAAAMLAsdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAMLAsdf)
        Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll = New tbl_aaDORDAVIOSecurityCALSAVOAllDataTable()
        MyBase.Tables.Add(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll)
        Me.tableaaDORDAVIOAddressCalsavo = New aaDORDAVIOAddressCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAddressCalsavo)
        Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo = New aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo)
        Me.tableTmpSecurityCalsavo = New TmpSecurityCalsavoDataTable()
        MyBase.Tables.Add(Me.tableTmpSecurityCalsavo)
        Me.tableaaDORDAVIOFundCalsavo = New aaDORDAVIOFundCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundCalsavo)
        Me.tableaaDORDAVIOAmlaPrincipalCalsavo = New aaDORDAVIOAmlaPrincipalCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaPrincipalCalsavo)
        Me.tableaaDORDAVIOAmlaTaggingCalsavo = New aaDORDAVIOAmlaTaggingCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaTaggingCalsavo)
        Me.tablespGetFundListByPrincipalNType = New spGetFundListByPrincipalNTypeDataTable()
        MyBase.Tables.Add(Me.tablespGetFundListByPrincipalNType)
        Me.tableModelSummary = New ModelSummaryDataTable()
        MyBase.Tables.Add(Me.tableModelSummary)
        Me.tableClient_RiskProfile = New Client_RiskProfileDataTable()
        MyBase.Tables.Add(Me.tableClient_RiskProfile)
        Me.tableRiskProfileQuestion = New RiskProfileQuestionDataTable()
        MyBase.Tables.Add(Me.tableRiskProfileQuestion)
        Me.tableRiskProfileQuestion_Selection = New RiskProfileQuestion_SelectionDataTable()
        MyBase.Tables.Add(Me.tableRiskProfileQuestion_Selection)
        Me.tableaaDORDAVIOAmlaTaxPayerCalsavo = New aaDORDAVIOAmlaTaxPayerCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo)
        Me.tableFatcaDeclarationQuestion = New FatcaDeclarationQuestionDataTable()
        MyBase.Tables.Add(Me.tableFatcaDeclarationQuestion)
        Me.tableClientOB_FatcaDeclaration = New ClientOB_FatcaDeclarationDataTable()
        MyBase.Tables.Add(Me.tableClientOB_FatcaDeclaration)
        Me.tableaaDORDAVIOFundCalsavoExt = New aaDORDAVIOFundCalsavoExtDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundCalsavoExt)
        Me.tableaaDORDAVIOAmlaControlPersonCalsavo = New aaDORDAVIOAmlaControlPersonCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaControlPersonCalsavo)
        Me.tableaaDORDAVIOAmlaRelatedParties = New aaDORDAVIOAmlaRelatedPartiesDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaRelatedParties)
        Me.relationFundCode1 = New Global.System.Data.DataRelation("FundCode1", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFundGrpAssignCalsavo.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFundCode1)
        Me.relationFK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1 = New Global.System.Data.DataRelation("FK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAMLAsdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAMLAsdf_aaDORDAVIOFundCalsavo1)
        Me.relationFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1 = New Global.System.Data.DataRelation("FK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOAddressCalsavo.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1)
        Me.relationFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1 = New Global.System.Data.DataRelation("FK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1)
        Me.relationfk_ClientOB_FatcaDeclaration_Principal = New Global.System.Data.DataRelation("fk_ClientOB_FatcaDeclaration_Principal", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOAmlaPrincipalCalsavo.PrincipalColumn}, New Global.System.Data.DataColumn() {Me.tableClientOB_FatcaDeclaration.PrincipalColumn}, false)
        Me.Relations.Add(Me.relationfk_ClientOB_FatcaDeclaration_Principal)
        Me.relationfk_ClientOB_FatcaDeclaration_QuestionId = New Global.System.Data.DataRelation("fk_ClientOB_FatcaDeclaration_QuestionId", New Global.System.Data.DataColumn() {Me.tableFatcaDeclarationQuestion.IdColumn}, New Global.System.Data.DataColumn() {Me.tableClientOB_FatcaDeclaration.QuestionIdColumn}, false)
        Me.Relations.Add(Me.relationfk_ClientOB_FatcaDeclaration_QuestionId)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundGrpAssignCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundCalsavoLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializev_LorvoVexFundPrefixCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOFundCalsavoList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOFundCalsavoLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOFundGrpCalsavoLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOStrategyCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOStrategyStockCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetbl_aaDORDAVIOFundCALSAVOAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundGrpCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOSecurityCalsavoLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOTaxPayerCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSecurityCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAMLAsdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetbl_aaDORDAVIOSecurityCALSAVOAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAddressCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAmlaInvestmentCriteriaCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTmpSecurityCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAmlaPrincipalCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAmlaTaggingCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetFundListByPrincipalNType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeModelSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeClient_RiskProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRiskProfileQuestion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRiskProfileQuestion_Selection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAmlaTaxPayerCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFatcaDeclarationQuestion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeClientOB_FatcaDeclaration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFundCalsavoExt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAmlaControlPersonCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAmlaRelatedParties() As Boolean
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
        Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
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
    Partial Public Class aaDORDAVIOFundGrpAssignCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundGrpAssignCalsavoRow)
        
        Private columnqFundGrpCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundGrpAssignCalsavo"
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
        Public ReadOnly Property qFundGrpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundGrpCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundGrpAssignCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOFundGrpAssignCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpAssignCalsavoRowChanging As aaDORDAVIOFundGrpAssignCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpAssignCalsavoRowChanged As aaDORDAVIOFundGrpAssignCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
