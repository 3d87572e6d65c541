Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPORTFOLIONull()
            Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_FX_RATENull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_FX_RATENull()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCUSIPNull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCUSIPNull()
            Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLIENT_IDNull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLIENT_IDNull()
            Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_DATENull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_DATENull()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_PRICENull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_PRICENull()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_YIELDNull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_YIELDNull()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_TYPENull()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_TYPE_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_TYPE_2Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_DATE_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_DATE_2Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_YIELD_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_YIELD_2Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_PRICE_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_PRICE_2Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_VALUE_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_VALUE_2Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_TYPE_3Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_TYPE_3Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_DATE_3Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_DATE_3Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_YIELD_3Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_YIELD_3Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_PRICE_3Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_PRICE_3Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_VALUE_3Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_VALUE_3Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_TYPE_4Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_TYPE_4Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_DATE_4Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_DATE_4Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_YIELD_4Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_YIELD_4Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_PRICE_4Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_PRICE_4Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOK_VALUE_4Null() As Boolean
            Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOK_VALUE_4Null()
            Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_RENNOTIA_DailyTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_RENNOTIA_DailyTransaction As sp_RENNOTIA_DailyTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_RENNOTIA_DailyTransaction = CType(Me.Table,sp_RENNOTIA_DailyTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Custody_A_C() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custody A/C' in table 'sp_RENNOTIA_DailyTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNo' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN() As String
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.ISINColumn),String)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.ISINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property No_of_Shares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No of Shares' in table 'sp_RENNOTIA_DailyTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trade_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trade Date' in table 'sp_RENNOTIA_DailyTransaction' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sett_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sett Date' in table 'sp_RENNOTIA_DailyTransaction' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Sett_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Sett Amount' in table 'sp_RENNOTIA_DailyTransaction' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Non_Billable() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Non Billable' in table 'sp_RENNOTIA_DailyTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Global_Agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Agent' in table 'sp_RENNOTIA_DailyTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Buyer___Seller() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Buyer / Seller' in table 'sp_RENNOTIA_DailyTransaction' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clearing_Broker() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clearing Broker' in table 'sp_RENNOTIA_DailyTransaction' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSET() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSET' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STAMPDUTY() As Decimal
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.STAMPDUTYColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.STAMPDUTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BROKERAGE() As Decimal
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.BROKERAGEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.BROKERAGEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
