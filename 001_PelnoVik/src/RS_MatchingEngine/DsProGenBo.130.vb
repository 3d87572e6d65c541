' Gives typed access to the rows of three tables held by the DsProGenBo DataSet, with one nested
' DataRow subclass per table. Each row reads and writes its cells through the DataRow indexer. It
' uses column objects exposed by its owning typed table, and the constructors cache that table in
' a private field. Most getters convert the boxed cell with CType and turn the
' InvalidCastException raised for DBNull into a StrongTypingException. Callers should therefore
' test the matching Is...Null function before reading a nullable column. The Set...Null subs write
' DBNull directly, and Option Strict Off lets CType on Object use the Visual Basic runtime
' conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_RENNOTIA_DailyTransactionRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed view of the GST_BROKERAGE cell. The getter throws when the cell holds DBNull,
            ''' so call IsGST_BROKERAGENull first. The property is a non-nullable Integer, so
            ''' clearing the cell must go through SetGST_BROKERAGENull rather than this setter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GST_BROKERAGE() As Integer
                Get
                    ' The Try only swaps the runtime's conversion error for a
                    ' StrongTypingException that names the column and the table.
                    Try 
                        ' The indexer returns Object, and because Option Strict is off CType
                        ' converts it with the Visual Basic runtime. DBNull cannot convert to
                        ' Integer, so a null cell raises InvalidCastException here. The Catch
                        ' matches every InvalidCastException from this call, so its DBNull wording
                        ' appears whatever made the conversion fail.
                        Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn),Integer)
                    Catch e As InvalidCastException
                        ' The original exception is passed as the inner exception, which keeps the
                        ' runtime's own conversion message for debugging.
                        Throw New StrongTypingException("The value for column 'GST BROKERAGE' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer lets the DataColumn convert the Integer to its
                    ' own data type, and a value the column cannot accept raises
                    ' ArgumentException. On an attached row that was Unchanged, the write marks
                    ' the row Modified. While an edit is open, it fills the proposed version
                    ' instead.
                    Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter has no Try, unlike its neighbours, so a DBNull cell surfaces as the bare
            ''' InvalidCastException rather than StrongTypingException. Code that catches only
            ''' StrongTypingException will not catch it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CLEARING_FEE() As Decimal
                Get
                    ' Decimal conversion goes through the runtime, and a stored DBNull fails here
                    ' directly.
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.CLEARING_FEEColumn),Decimal)
                End Get
                Set
                    ' Uses the same write path as the other setters: the column converts and
                    ' validates the Decimal, and row state changes as for any indexer assignment.
                    Me(Me.tablesp_RENNOTIA_DailyTransaction.CLEARING_FEEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read and write pattern as GST_BROKERAGE. IsGST_CLEARING_FEESNull is the null
            ''' guard and SetGST_CLEARING_FEESNull is the way to clear the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GST_CLEARING_FEES() As Integer
                Get
                    Try 
                        ' A DBNull cell fails the Integer conversion here and is rethrown below as
                        ' StrongTypingException with the cast error inside.
                        Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'GST CLEARING FEES' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer view of the INTEREST_AMT_ACCRUED cell. A DBNull cell makes the getter throw,
            ''' so test IsINTEREST_AMT_ACCRUEDNull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property INTEREST_AMT_ACCRUED() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn),Integer)
                    Catch e As InvalidCastException
                        ' The message is built from two literals joined with &, so the text still
                        ' reads as one sentence ending in DBNull.
                        Throw New StrongTypingException("The value for column 'INTEREST_AMT_ACCRUED' in table 'sp_RENNOTIA_DailyTransaction' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Writes through the indexer like the other setters. Use
                    ' SetINTEREST_AMT_ACCRUEDNull to clear the cell, because an Integer value can
                    ' never be DBNull.
                    Me(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Null test for the Type column, paired with SetTypeNull. It returns True only when
            ''' the cell holds DBNull, so an empty or zero value counts as present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTypeNull() As Boolean
                ' DataRow.IsNull reads the row's current version of the cell, so calling it on a
                ' deleted row raises DeletedRowInaccessibleException instead of returning a
                ' result.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTypeNull()
                ' Convert.DBNull is the DBNull.Value singleton. If the column disallows nulls this
                ' assignment raises NoNullAllowedException, and on an attached row it changes row
                ' state like any other write.
                Me(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Is_Custody_A_CNull() As Boolean
                ' The test and clear pair for this column follow the same DBNull rules as the Type
                ' pair above.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Set_Custody_A_CNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRefNoNull() As Boolean
                ' Only DBNull yields True, and any stored value of the column's type, however
                ' empty, yields False.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRefNoNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For example, after SetNo_of_SharesNull on a row this returns True, and it keeps
            ''' returning True until a new value is written to the cell through the indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNo_of_SharesNull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNo_of_SharesNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Trade_Date test; the result reflects the current version, so an uncommitted write
            ''' already changes the answer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrade_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrade_DateNull()
                ' Clearing goes through the same indexer as ordinary writes, so column constraints
                ' and row-state tracking apply here too.
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSett_DateNull() As Boolean
                ' A later write of any non-null value makes this return False again.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSett_DateNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This PRICE belongs to sp_RENNOTIA_DailyTransaction and is a separate column from the
            ''' Price columns of the two tables further down.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPRICENull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPRICENull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNet_Sett_AmountNull() As Boolean
                ' Checks Net_Sett_Amount for DBNull, and callers reading that cell directly
                ' through the table's column object should test this first.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNet_Sett_AmountNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNon_BillableNull() As Boolean
                ' Only DBNull counts as null, so any stored value, including zero or False,
                ' returns False here.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNon_BillableNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Global_Agent pair tests and writes DBNull exactly like the pairs above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGlobal_AgentNull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGlobal_AgentNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Is_Buyer___SellerNull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Set_Buyer___SellerNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsClearing_BrokerNull() As Boolean
                ' The Clearing_Broker test reads the same column object that the clearing sub
                ' below writes.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetClearing_BrokerNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPSETNull() As Boolean
                ' The PSET test returns True only after SetPSETNull or a load that left the cell
                ' as DBNull.
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPSETNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the GST_BROKERAGE getter. For example, when the cell holds DBNull this
            ''' returns True, and reading GST_BROKERAGE on the same row throws
            ''' StrongTypingException; when it holds 0 this returns False and the getter returns 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGST_BROKERAGENull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGST_BROKERAGENull()
                ' After this call GST_BROKERAGE cannot be read without an exception until a number
                ' is assigned again.
                Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for GST_CLEARING_FEES, whose getter converts DBNull failures into
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGST_CLEARING_FEESNull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGST_CLEARING_FEESNull()
                Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for INTEREST_AMT_ACCRUED. If the cell holds 0 this returns False and the
            ''' getter returns 0; if it holds DBNull this returns True and the getter throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsINTEREST_AMT_ACCRUEDNull() As Boolean
                Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetINTEREST_AMT_ACCRUEDNull()
                ' Clears INTEREST_AMT_ACCRUED to DBNull, and NoNullAllowedException applies if the
                ' column disallows nulls.
                Me(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_BBG_ZALRORENTranBndEqtCisRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table, cast to its typed class once in the constructor. Every property and
            ''' null helper of this row reads its column objects through this field instead of
            ''' casting Me.Table again.
            ''' </summary>
            Private tablesp_BBG_ZALRORENTranBndEqtCis As sp_BBG_ZALRORENTranBndEqtCisDataTable
            
            ''' <summary>
            ''' The constructor is Friend, so only code in the same assembly builds these rows
            ''' directly. A DataTable supplies the DataRowBuilder when it creates a new row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table. Only
                ' after that does Me.Table return the table that the next statement casts.
                MyBase.New(rb)
                ' The cast works only when the row belongs to a sp_BBG_ZALRORENTranBndEqtCisDataTable.
                ' A row built for any other table fails here with InvalidCastException.
                Me.tablesp_BBG_ZALRORENTranBndEqtCis = CType(Me.Table,sp_BBG_ZALRORENTranBndEqtCisDataTable)
            End Sub
            
            ''' <summary>
            ''' Security as String. An empty string is a value and is returned normally, and only
            ''' DBNull makes the getter throw StrongTypingException, so test IsSecurityNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Security() As String
                Get
                    Try 
                        ' CType to String goes through the runtime conversion, which rejects
                        ' DBNull with InvalidCastException rather than returning Nothing.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any constraints set on the column, such as its length limit, are checked at
                    ' this write.
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of Side with the same DBNull rule as Security; IsSideNull is its guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Side() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Side' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Quantity is Decimal in this table. IsQuantityNull guards the getter and
            ''' SetQuantityNull clears the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Quantity() As Decimal
                Get
                    Try 
                        ' The runtime conversion accepts any stored value it can turn into
                        ' Decimal, and DBNull is rejected with InvalidCastException.
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Quantity' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Account() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Account' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Price is Double here, while CLEARING_FEE and Quantity are Decimal. Values from this
            ''' property therefore carry binary floating-point rounding; for example, 0.1 + 0.2 does
            ''' not equal 0.3 exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of Broker, guarded by IsBrokerNull and cleared by SetBrokerNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Broker() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsSecurityNull and SetSecurityNull are the guard and the clearing call for the
            ''' Security property above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSideNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSideNull()
                ' After this call the Side getter throws until a string is assigned again.
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsQuantityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetQuantityNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull; a Price of 0.0 is a value and returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBrokerNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBrokerNull()
                ' After this call the Broker getter throws StrongTypingException until a new
                ' string is assigned.
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_BBG_ZALRORENTranCisRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning typed table for this row class, cached by the constructor and used by every
            ''' property to find its columns.
            ''' </summary>
            Private tablesp_BBG_ZALRORENTranCis As sp_BBG_ZALRORENTranCisDataTable
            
            ''' <summary>
            ''' Only code in the same assembly can call this constructor; the DataTable passes in
            ''' the builder when it creates the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Binds the row to its table before the cast below reads Me.Table.
                MyBase.New(rb)
                ' The cast requires the owning table to be a sp_BBG_ZALRORENTranCisDataTable. Rows of
                ' any other table fail here with InvalidCastException.
                Me.tablesp_BBG_ZALRORENTranCis = CType(Me.Table,sp_BBG_ZALRORENTranCisDataTable)
            End Sub
            
            ''' <summary>
            ''' Same contract as Security in sp_BBG_ZALRORENTranBndEqtCisRow, but it reads the
            ''' column objects of sp_BBG_ZALRORENTranCis.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Security() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal Quantity; a DBNull cell makes the getter throw StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Quantity() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Quantity' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Side() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Side' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double Price, with the same floating-point caveat as the Price of the other table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Account() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Account' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Broker() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Broker string through the indexer, so the row state and column
                    ' checks apply as for every other setter in this file.
                    Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
