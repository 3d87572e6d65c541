Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAGLChartCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPRelatedGL() As String
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.UPRelatedGLColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.UPRelatedGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAGLChartCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLChartCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBoAAAGLAssetFinGrpCalsavoRows() As BoAAAGLAssetFinGrpCalsavoRow()
            If (Me.Table.ChildRelations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo") Is Nothing) Then
                Return New BoAAAGLAssetFinGrpCalsavoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo")),BoAAAGLAssetFinGrpCalsavoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity = CType(Me.Table,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.PaymentEntityColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOPaymentModeCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOPaymentModeCalsavoLookUp As paaDORDAVIOPaymentModeCalsavoLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp = CType(Me.Table,paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt = CType(Me.Table,pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.GLCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCount' in table 'pBoAAAGLChartCalsavoSelectRecCntBlockCnt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.GLCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlockGLCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.BlockGLCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlockGLCount' in table 'pBoAAAGLChartCalsavoSelectRecCntBlockCnt"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.BlockGLCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCountNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.GLCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCountNull()
            Me(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.GLCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBlockGLCountNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.BlockGLCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBlockGLCountNull()
            Me(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.BlockGLCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAGLMapLibraryCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAGLMapLibraryCalsavo As BoAAAGLMapLibraryCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAGLMapLibraryCalsavo = CType(Me.Table,BoAAAGLMapLibraryCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLMapLib() As String
            Get
                Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.qGLMapLibColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.qGLMapLibColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPrefix() As String
            Get
                Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.qPrefixColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.qPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLMapLibDesc() As String
            Get
                Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.GLMapLibDescColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.GLMapLibDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPurpose() As String
            Get
                Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.GLPurposeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.GLPurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLType() As String
            Get
                Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.GLTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.GLTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.ControlCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlCode' in table 'BoAAAGLMapLibraryCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.ControlCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashFlag() As Short
            Get
                Return CType(Me(Me.tableBoAAAGLMapLibraryCalsavo.CashFlagColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAAGLMapLibraryCalsavo.CashFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControlCodeNull() As Boolean
            Return Me.IsNull(Me.tableBoAAAGLMapLibraryCalsavo.ControlCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControlCodeNull()
            Me(Me.tableBoAAAGLMapLibraryCalsavo.ControlCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOBankAccountCalsavoSelectBankGLRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOBankAccountCalsavoSelectBankGL As paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL = CType(Me.Table,paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL.BankGLColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL.BankGLColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity = CType(Me.Table,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pBoAAAGLChartCalsavoSelectForMJRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAGLChartCalsavoSelectForMJ As pBoAAAGLChartCalsavoSelectForMJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAGLChartCalsavoSelectForMJ = CType(Me.Table,pBoAAAGLChartCalsavoSelectForMJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                Return CType(Me(Me.tablepBoAAAGLChartCalsavoSelectForMJ.qGLCodeColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAGLChartCalsavoSelectForMJ.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepBoAAAGLChartCalsavoSelectForMJ.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAGLChartCalsavoSelectForMJ.DescriptionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spRptDEWithDistRow
        Inherits Global.System.Data.DataRow
        
        Private tablespRptDEWithDist As spRptDEWithDistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespRptDEWithDist = CType(Me.Table,spRptDEWithDistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.qValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qValDate' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.DEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDI() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.UDIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDI' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.UDIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YTDDE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.YTDDEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YTDDE' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.YTDDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.FeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.FeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.JournalFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JournalFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.JournalFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.DistAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistAmt' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.DistAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.FundPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundPrefix' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.FundPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.FundDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundDesc' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.FundDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.TotalUnitsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsCreatedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsRedeemColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.UnitsRedeemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
