Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsClSetting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetUPWeekDaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetUPWeekDaysRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetUPWeekDaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetUPWeekDaysRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetUPWeekDaysRowChanged(Me, New sp_GetUPWeekDaysRowChangeEvent(CType(e.Row,sp_GetUPWeekDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetUPWeekDaysRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetUPWeekDaysRowChanging(Me, New sp_GetUPWeekDaysRowChangeEvent(CType(e.Row,sp_GetUPWeekDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetUPWeekDaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetUPWeekDaysRowDeleted(Me, New sp_GetUPWeekDaysRowChangeEvent(CType(e.Row,sp_GetUPWeekDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetUPWeekDaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetUPWeekDaysRowDeleting(Me, New sp_GetUPWeekDaysRowChangeEvent(CType(e.Row,sp_GetUPWeekDaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetUPWeekDaysRow(ByVal row As sp_GetUPWeekDaysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClSetting = New dsClSetting()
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
            attribute2.FixedValue = "sp_GetUPWeekDaysDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFundGrpCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFundGrpCalsavo As aaDORDAVIOFundGrpCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundGrpCalsavo = CType(Me.Table,aaDORDAVIOFundGrpCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundGrpCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.qFundGrpCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.qFundGrpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpPrefix() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpPrefixMap() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.FundGrpPrefixMapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAUPricingFieldRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingField As BoAAAUPricingFieldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingField = CType(Me.Table,BoAAAUPricingFieldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPricingColName() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.UPricingColNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.UPricingColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPricingFieldName() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.UPricingFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.UPricingFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupID() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.GroupIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.GroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.SortOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.SortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverwriteField() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.OverwriteFieldColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.OverwriteFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagField() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.GSTFlagFieldColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.GSTFlagFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPricingGSTFieldName() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingField.UPricingGSTFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingField.UPricingGSTFieldNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetWeekDaysRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetWeekDays As sp_GetWeekDaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetWeekDays = CType(Me.Table,sp_GetWeekDaysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeekDays() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetWeekDays.WeekDaysColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDays' in table 'sp_GetWeekDays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetWeekDays.WeekDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeekDaysNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetWeekDays.WeekDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeekDaysNull()
            Me(Me.tablesp_GetWeekDays.WeekDaysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetWeekDaysCashRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetWeekDaysCash As sp_GetWeekDaysCashDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetWeekDaysCash = CType(Me.Table,sp_GetWeekDaysCashDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashWeekDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetWeekDaysCash.CashWeekDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashWeekDay' in table 'sp_GetWeekDaysCash' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetWeekDaysCash.CashWeekDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashWeekDayNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetWeekDaysCash.CashWeekDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashWeekDayNull()
            Me(Me.tablesp_GetWeekDaysCash.CashWeekDayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _aaDORDAVIOCycleCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_aaDORDAVIOCycleCalsavo As _aaDORDAVIOCycleCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_aaDORDAVIOCycleCalsavo = CType(Me.Table,_aaDORDAVIOCycleCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCycle() As Short
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.qCycleColumn),Short)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.qCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoBizDate() As Date
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.BoBizDateColumn),Date)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.BoBizDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoLstBizDate() As Date
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.BoLstBizDateColumn),Date)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.BoLstBizDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoLstLstBizDate() As Date
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.BoLstLstBizDateColumn),Date)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.BoLstLstBizDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptSeq() As String
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.OptSeqColumn),String)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.OptSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurSeq() As Integer
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.CurSeqColumn),Integer)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.CurSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EODLock() As Boolean
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.EODLockColumn),Boolean)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.EODLockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_aaDORDAVIOCycleCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_aaDORDAVIOCycleCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class p_aaDORDAVIOCycleCalsavoDynamicCycleDetRow
        Inherits Global.System.Data.DataRow
        
        Private tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet As p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablep_aaDORDAVIOCycleCalsavoDynamicCycleDet = CType(Me.Table,p_aaDORDAVIOCycleCalsavoDynamicCycleDetDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _SettingCategoryRow
        Inherits Global.System.Data.DataRow
        
        Private table_SettingCategory As _SettingCategoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_SettingCategory = CType(Me.Table,_SettingCategoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SC_ID() As Integer
            Get
                Return CType(Me(Me.table_SettingCategory.SC_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_SettingCategory.SC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SC_Title() As String
            Get
                Return CType(Me(Me.table_SettingCategory.SC_TitleColumn),String)
            End Get
            Set
                Me(Me.table_SettingCategory.SC_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SC_Type() As String
            Get
                Return CType(Me(Me.table_SettingCategory.SC_TypeColumn),String)
            End Get
            Set
                Me(Me.table_SettingCategory.SC_TypeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _SettingOptionRow
        Inherits Global.System.Data.DataRow
        
        Private table_SettingOption As _SettingOptionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_SettingOption = CType(Me.Table,_SettingOptionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SO_S_Name() As String
            Get
                Return CType(Me(Me.table_SettingOption.SO_S_NameColumn),String)
            End Get
            Set
                Me(Me.table_SettingOption.SO_S_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SO_Title() As String
            Get
                Return CType(Me(Me.table_SettingOption.SO_TitleColumn),String)
            End Get
            Set
                Me(Me.table_SettingOption.SO_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SO_Value() As String
            Get
                Return CType(Me(Me.table_SettingOption.SO_ValueColumn),String)
            End Get
            Set
                Me(Me.table_SettingOption.SO_ValueColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _SettingRow
        Inherits Global.System.Data.DataRow
        
        Private table_Setting As _SettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Setting = CType(Me.Table,_SettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Name() As String
            Get
                Return CType(Me(Me.table_Setting.S_NameColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Type() As String
            Get
                Return CType(Me(Me.table_Setting.S_TypeColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Title() As String
            Get
                Return CType(Me(Me.table_Setting.S_TitleColumn),String)
            End Get
            Set
                Me(Me.table_Setting.S_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_SC_ID() As Integer
            Get
                Return CType(Me(Me.table_Setting.S_SC_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_Setting.S_SC_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
