Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DurationColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BCCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubProductType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.SubProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.SubProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CouponRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CouponRateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pGetCurrentEquityHoldingByFIFORow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetCurrentEquityHoldingByFIFO As pGetCurrentEquityHoldingByFIFODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetCurrentEquityHoldingByFIFO = CType(Me.Table,pGetCurrentEquityHoldingByFIFODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreezeUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeUnit' in table 'pGetCurrentEquityHoldingByFIFO' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentUFV' in table 'pGetCurrentEquityHoldingByFIFO' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFreezeUnitNull() As Boolean
            Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFreezeUnitNull()
            Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrentUFVNull() As Boolean
            Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrentUFVNull()
            Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_AccountMovementRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_AccountMovement As sp_AccountMovementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_AccountMovement = CType(Me.Table,sp_AccountMovementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.StartBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartBal' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.StartBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotDebit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.TotDebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotDebit' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotCredit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.TotCreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotCredit' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.EndBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBal' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.EndBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.TotMovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotMov' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotMovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.ShortGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortGL' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.ShortGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.GLDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLDescription' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRptGrp1ID' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetCodeDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetCodeDescription' in table 'sp_AccountMovement' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.GLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            Me(Me.tablesp_AccountMovement.GLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStartBalNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.StartBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStartBalNull()
            Me(Me.tablesp_AccountMovement.StartBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotDebitNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.TotDebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotDebitNull()
            Me(Me.tablesp_AccountMovement.TotDebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCreditNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.TotCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCreditNull()
            Me(Me.tablesp_AccountMovement.TotCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndBalNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.EndBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndBalNull()
            Me(Me.tablesp_AccountMovement.EndBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMovNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.TotMovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMovNull()
            Me(Me.tablesp_AccountMovement.TotMovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShortGLNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.ShortGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShortGLNull()
            Me(Me.tablesp_AccountMovement.ShortGLColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
