Option Strict Off
Option Explicit On

Namespace RS_CALSAVOSystem
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAPHMSettLegSelectByCPCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettLegNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAPHMSettLegSelectByCPCode.SettLegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettLegNull()
            Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.SettLegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBoAAAPHMSettleLegCalsavoRows() As BoAAAPHMSettleLegCalsavoRow()
            If (Me.Table.ChildRelations("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo") Is Nothing) Then
                Return New BoAAAPHMSettleLegCalsavoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo")),BoAAAPHMSettleLegCalsavoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAPHMSettleLegCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAPHMSettleLegCalsavo As BoAAAPHMSettleLegCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAPHMSettleLegCalsavo = CType(Me.Table,BoAAAPHMSettleLegCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMSettleLegCalsavo.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMSettleLegCalsavo.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMSettleLegCalsavo.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMSettleLegCalsavo.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleLeg() As Short
            Get
                Return CType(Me(Me.tableBoAAAPHMSettleLegCalsavo.SettleLegColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAPHMSettleLegCalsavo.SettleLegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAPHMSettleLegCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAPHMSettleLegCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMSettleLegCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMSettleLegCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pBoAAAPHMSettLegSelectByCPCodeRow() As pBoAAAPHMSettLegSelectByCPCodeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo")),pBoAAAPHMSettLegSelectByCPCodeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexDiminutionPctTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexDiminutionPctTrn As LorvoVexDiminutionPctTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexDiminutionPctTrn = CType(Me.Table,LorvoVexDiminutionPctTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiminutionDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.DiminutionDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.DiminutionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Agency() As String
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.AgencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.AgencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stage() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.StageColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.StageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Secured() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.SecuredColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.SecuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.qRankColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.PDRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.PDRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LGDRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.LGDRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.LGDRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPctTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPctTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIONotificationRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIONotification As aaDORDAVIONotificationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIONotification = CType(Me.Table,aaDORDAVIONotificationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qNotificationID() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification.qNotificationIDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification.qNotificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property U_ID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification.U_IDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification.TitleColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification.MessageColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification.MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIONotification_FunctionRolePdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIONotification_FunctionRolePdf As aaDORDAVIONotification_FunctionRolePdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIONotification_FunctionRolePdf = CType(Me.Table,aaDORDAVIONotification_FunctionRolePdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFunction() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification_FunctionRolePdf.qFunctionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification_FunctionRolePdf.qFunctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRoleID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification_FunctionRolePdf.qRoleIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification_FunctionRolePdf.qRoleIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIONotification_UserListRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIONotification_UserList As aaDORDAVIONotification_UserListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIONotification_UserList = CType(Me.Table,aaDORDAVIONotification_UserListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property U_ID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIONotification_UserList.U_IDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIONotification_UserList.U_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOValuationMethodCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOValuationMethodCalsavo As aaDORDAVIOValuationMethodCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOValuationMethodCalsavo = CType(Me.Table,aaDORDAVIOValuationMethodCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOValuationMethodCalsavo.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOValuationMethodCalsavo.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOValuationMethodCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOValuationMethodCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOValuationMethodCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOValuationMethodCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOValuationMethodCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOValuationMethodCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetTranValMethodRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetTranValMethod As spGetTranValMethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetTranValMethod = CType(Me.Table,spGetTranValMethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTranValMethod.ValMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValMethod' in table 'spGetTranValMethod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTranValMethod.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValMethodNull() As Boolean
            Return Me.IsNull(Me.tablespGetTranValMethod.ValMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValMethodNull()
            Me(Me.tablespGetTranValMethod.ValMethodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetTranInvTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetTranInvType As spGetTranInvTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetTranInvType = CType(Me.Table,spGetTranInvTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTranInvType.qInvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'spGetTranInvType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTranInvType.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqInvTypeNull() As Boolean
            Return Me.IsNull(Me.tablespGetTranInvType.qInvTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqInvTypeNull()
            Me(Me.tablespGetTranInvType.qInvTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexRollPendingListRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexRollPendingList As LorvoVexRollPendingListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexRollPendingList = CType(Me.Table,LorvoVexRollPendingListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRollIndex() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.qRollIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.qRollIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RollStartDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.RollStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.RollStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastTriggerFrom() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.LastTriggerFromColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.LastTriggerFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingList.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingList.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexRollPendingListViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexRollPendingListView As LorvoVexRollPendingListViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexRollPendingListView = CType(Me.Table,LorvoVexRollPendingListViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRollIndex() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.qRollIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.qRollIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RollStartDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.RollStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.RollStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastTriggerFrom() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.LastTriggerFromColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.LastTriggerFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexRollPendingListView.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexRollPendingListView.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
