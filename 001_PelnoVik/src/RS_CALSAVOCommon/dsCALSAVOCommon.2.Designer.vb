Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaaDORDAVIOCityCalsavo = CType(MyBase.Tables("aaDORDAVIOCityCalsavo"),aaDORDAVIOCityCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOCityCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOCityCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOCommonHolidayCalsavo = CType(MyBase.Tables("aaDORDAVIOCommonHolidayCalsavo"),aaDORDAVIOCommonHolidayCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOCommonHolidayCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOCommonHolidayCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOCountryCalsavo = CType(MyBase.Tables("aaDORDAVIOCountryCalsavo"),aaDORDAVIOCountryCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOCountryCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOCountryCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIODataTypeCalsavo = CType(MyBase.Tables("aaDORDAVIODataTypeCalsavo"),aaDORDAVIODataTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIODataTypeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIODataTypeCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOHolidayCalsavo = CType(MyBase.Tables("aaDORDAVIOHolidayCalsavo"),aaDORDAVIOHolidayCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOHolidayCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOHolidayCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOLanguageCalsavo = CType(MyBase.Tables("aaDORDAVIOLanguageCalsavo"),aaDORDAVIOLanguageCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOLanguageCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOLanguageCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStateCalsavo = CType(MyBase.Tables("aaDORDAVIOStateCalsavo"),aaDORDAVIOStateCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStateCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOStateCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOCurrencyCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOCurrencyCalsavoLookUp"),paaDORDAVIOCurrencyCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOCurrencyCalsavoLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOCurrencyCalsavoLookUp.InitVars
            End If
        End If
        Me.tablepDynamicLookUp = CType(MyBase.Tables("pDynamicLookUp"),pDynamicLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepDynamicLookUp) Is Nothing) Then
                Me.tablepDynamicLookUp.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSectorKLSECalsavo = CType(MyBase.Tables("aaDORDAVIOSectorKLSECalsavo"),aaDORDAVIOSectorKLSECalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSectorKLSECalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOSectorKLSECalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOCurrencyCalsavo = CType(MyBase.Tables("aaDORDAVIOCurrencyCalsavo"),aaDORDAVIOCurrencyCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOCurrencyCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOCurrencyCalsavo.InitVars
            End If
        End If
        Me.tableStockViewDropList = CType(MyBase.Tables("StockViewDropList"),StockViewDropListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockViewDropList) Is Nothing) Then
                Me.tableStockViewDropList.InitVars
            End If
        End If
        Me.tablepExecQuery = CType(MyBase.Tables("pExecQuery"),pExecQueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepExecQuery) Is Nothing) Then
                Me.tablepExecQuery.InitVars
            End If
        End If
        Me.tableaaDORDAVIOExchangeCalsavo = CType(MyBase.Tables("aaDORDAVIOExchangeCalsavo"),aaDORDAVIOExchangeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOExchangeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOExchangeCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSectorInternalCalsavo = CType(MyBase.Tables("aaDORDAVIOSectorInternalCalsavo"),aaDORDAVIOSectorInternalCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSectorInternalCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOSectorInternalCalsavo.InitVars
            End If
        End If
        Me.tableAPI_Currency = CType(MyBase.Tables("API_Currency"),API_CurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPI_Currency) Is Nothing) Then
                Me.tableAPI_Currency.InitVars
            End If
        End If
        Me.tablespGetRSPData = CType(MyBase.Tables("spGetRSPData"),spGetRSPDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetRSPData) Is Nothing) Then
                Me.tablespGetRSPData.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSecurityHolidayCalsavo = CType(MyBase.Tables("aaDORDAVIOSecurityHolidayCalsavo"),aaDORDAVIOSecurityHolidayCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSecurityHolidayCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOSecurityHolidayCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOCompanyCalsavo = CType(MyBase.Tables("aaDORDAVIOCompanyCalsavo"),aaDORDAVIOCompanyCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOCompanyCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOCompanyCalsavo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOCommon"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVOCommon.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaaDORDAVIOCityCalsavo = New aaDORDAVIOCityCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOCityCalsavo)
        Me.tableaaDORDAVIOCommonHolidayCalsavo = New aaDORDAVIOCommonHolidayCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOCommonHolidayCalsavo)
        Me.tableaaDORDAVIOCountryCalsavo = New aaDORDAVIOCountryCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOCountryCalsavo)
        Me.tableaaDORDAVIODataTypeCalsavo = New aaDORDAVIODataTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIODataTypeCalsavo)
        Me.tableaaDORDAVIOHolidayCalsavo = New aaDORDAVIOHolidayCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOHolidayCalsavo)
        Me.tableaaDORDAVIOLanguageCalsavo = New aaDORDAVIOLanguageCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOLanguageCalsavo)
        Me.tableaaDORDAVIOStateCalsavo = New aaDORDAVIOStateCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStateCalsavo)
        Me.tablepaaDORDAVIOCurrencyCalsavoLookUp = New paaDORDAVIOCurrencyCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOCurrencyCalsavoLookUp)
        Me.tablepDynamicLookUp = New pDynamicLookUpDataTable()
        MyBase.Tables.Add(Me.tablepDynamicLookUp)
        Me.tableaaDORDAVIOSectorKLSECalsavo = New aaDORDAVIOSectorKLSECalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSectorKLSECalsavo)
        Me.tableaaDORDAVIOCurrencyCalsavo = New aaDORDAVIOCurrencyCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOCurrencyCalsavo)
        Me.tableStockViewDropList = New StockViewDropListDataTable()
        MyBase.Tables.Add(Me.tableStockViewDropList)
        Me.tablepExecQuery = New pExecQueryDataTable()
        MyBase.Tables.Add(Me.tablepExecQuery)
        Me.tableaaDORDAVIOExchangeCalsavo = New aaDORDAVIOExchangeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOExchangeCalsavo)
        Me.tableaaDORDAVIOSectorInternalCalsavo = New aaDORDAVIOSectorInternalCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSectorInternalCalsavo)
        Me.tableAPI_Currency = New API_CurrencyDataTable()
        MyBase.Tables.Add(Me.tableAPI_Currency)
        Me.tablespGetRSPData = New spGetRSPDataDataTable()
        MyBase.Tables.Add(Me.tablespGetRSPData)
        Me.tableaaDORDAVIOSecurityHolidayCalsavo = New aaDORDAVIOSecurityHolidayCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSecurityHolidayCalsavo)
        Me.tableaaDORDAVIOCompanyCalsavo = New aaDORDAVIOCompanyCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOCompanyCalsavo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCityCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCommonHolidayCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCountryCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIODataTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOHolidayCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOLanguageCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOStateCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOCurrencyCalsavoLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepDynamicLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSectorKLSECalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCurrencyCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStockViewDropList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepExecQuery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOExchangeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSectorInternalCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAPI_Currency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetRSPData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOSecurityHolidayCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOCompanyCalsavo() As Boolean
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
        Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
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
    Partial Public Class aaDORDAVIOCityCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCityCalsavoRow)
        
        Private columnqCityID As Global.System.Data.DataColumn
        
        Private columnCityName As Global.System.Data.DataColumn
        
        Private columnqStateID As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOCityCalsavo"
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
        Public ReadOnly Property qCityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCityCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOCityCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCityCalsavoRowChanging As aaDORDAVIOCityCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCityCalsavoRowChanged As aaDORDAVIOCityCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCityCalsavoRowDeleting As aaDORDAVIOCityCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCityCalsavoRowDeleted As aaDORDAVIOCityCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOCityCalsavoRow(ByVal row As aaDORDAVIOCityCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOCityCalsavoRow(ByVal qCityID As String, ByVal CityName As String, ByVal qStateID As String, ByVal qCountryID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCityCalsavoRow
            Dim rowaaDORDAVIOCityCalsavoRow As aaDORDAVIOCityCalsavoRow = CType(Me.NewRow,aaDORDAVIOCityCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qCityID, CityName, qStateID, qCountryID, KeyInDate, KeyInBy}
            rowaaDORDAVIOCityCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOCityCalsavoRow)
            Return rowaaDORDAVIOCityCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCityIDqStateIDqCountryID(ByVal qCityID As String, ByVal qStateID As String, ByVal qCountryID As String) As aaDORDAVIOCityCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qCityID, qStateID, qCountryID}),aaDORDAVIOCityCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOCityCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCityCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
End Namespace
