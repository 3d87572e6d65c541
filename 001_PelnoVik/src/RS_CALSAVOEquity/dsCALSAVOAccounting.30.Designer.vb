Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetMstAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccreFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'sp_GetMstAccGLCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrWTHTax() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrWTHTax' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrWTHTax() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrWTHTax' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrStockGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrStockGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrUnFXGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrUnFXGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAccIntNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAccIntNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAccIntNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAccIntNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrDiminutionNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrDiminutionNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAccIntFxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAccIntFxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAccIntFxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAccIntFxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreFXNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreFXNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreFXNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreFXNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrWTHTaxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrWTHTaxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexFeeAccrualTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexFeeAccrualTypeCalsavo As LorvoVexFeeAccrualTypeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexFeeAccrualTypeCalsavo = CType(Me.Table,LorvoVexFeeAccrualTypeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFeeType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.qFeeTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.qFeeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalDesc() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.JournalDescColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.JournalDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAssetAccType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAssetAccType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeFlag() As Short
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.FeeFlagColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.FeeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFinGrouping3CalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFinGrouping3Calsavo As aaDORDAVIOFinGrouping3CalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFinGrouping3Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping3CalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp3ID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.qRptGrp3IDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.qRptGrp3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp3Desc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.RptGrp3DescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.RptGrp3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBoAAAGLAssetFinGrpCalsavoRows() As BoAAAGLAssetFinGrpCalsavoRow()
            If (Me.Table.ChildRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo") Is Nothing) Then
                Return New BoAAAGLAssetFinGrpCalsavoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo")),BoAAAGLAssetFinGrpCalsavoRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAGLAssetFinGrpCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAGLAssetFinGrpCalsavo As BoAAAGLAssetFinGrpCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAGLAssetFinGrpCalsavo = CType(Me.Table,BoAAAGLAssetFinGrpCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp3ID() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qRptGrp3IDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qRptGrp3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOFinGrouping3CalsavoRow() As aaDORDAVIOFinGrouping3CalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo")),aaDORDAVIOFinGrouping3CalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoAAAGLChartCalsavoRow() As BoAAAGLChartCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo")),BoAAAGLChartCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOSettlementCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOSettlementCodeCalsavo As aaDORDAVIOSettlementCodeCalsavoDataTable
        
    End Class
    
End Class
End Namespace
