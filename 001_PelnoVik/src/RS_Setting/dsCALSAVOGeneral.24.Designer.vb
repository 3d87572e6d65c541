Namespace RS_Setting
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOQuotationTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.PriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOMngCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOMngCalsavo As aaDORDAVIOMngCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOMngCalsavo = CType(Me.Table,aaDORDAVIOMngCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.qManagerCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.qManagerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagerName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ManagerNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNoPassportNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ICNoPassportNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ICNoPassportNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CMSRLNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.CMSRLNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.CMSRLNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InternalExternal() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.InternalExternalColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.InternalExternalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Path() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.PathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartRow() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.StartRowColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.StartRowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUploadDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.LastUploadDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.LastUploadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagerType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ManagerTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ManagerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGeneralStaticCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOGeneralStaticCalsavo As aaDORDAVIOGeneralStaticCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOGeneralStaticCalsavo = CType(Me.Table,aaDORDAVIOGeneralStaticCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTable() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qTableColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qColumn() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qColumnColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qColumnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.ActiveColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGeneralStaticHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOGeneralStaticHst As aaDORDAVIOGeneralStaticHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOGeneralStaticHst = CType(Me.Table,aaDORDAVIOGeneralStaticHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.IDCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.IDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TableName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.TableNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.ValueColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOEnquiryCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOEnquiryCalsavo As aaDORDAVIOEnquiryCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOEnquiryCalsavo = CType(Me.Table,aaDORDAVIOEnquiryCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEnquiryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.qEnquiryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.qEnquiryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOEventLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOEventLog As aaDORDAVIOEventLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOEventLog = CType(Me.Table,aaDORDAVIOEventLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventId() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.qEventIdColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.qEventIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventDateTime() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.qEventTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.qEventTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventSource() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventMethod() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventNum() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventNumColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventUserID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventUserIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventComputer() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventComputerColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventComputerColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFileUploadOptionCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFileUploadOptionCalsavo As aaDORDAVIOFileUploadOptionCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFileUploadOptionCalsavo = CType(Me.Table,aaDORDAVIOFileUploadOptionCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadPath() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileFilter() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.FileFilterColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.FileFilterColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFileUploadHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFileUploadHst As aaDORDAVIOFileUploadHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFileUploadHst = CType(Me.Table,aaDORDAVIOFileUploadHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedFilePath() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _EmailNotificationRow
        Inherits Global.System.Data.DataRow
        
        Private table_EmailNotification As _EmailNotificationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_EmailNotification = CType(Me.Table,_EmailNotificationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.table_EmailNotification.IdColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailNotification.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupIdentifier() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.GroupIdentifierColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupIdentifier' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.GroupIdentifierColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
