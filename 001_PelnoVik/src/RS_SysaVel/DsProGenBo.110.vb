' Typed row classes give each column of a query result a property, or a pair of null helpers, that
' reads and writes through the base DataRow indexer using a column object owned by the row's typed
' table. Each constructor casts Me.Table to its typed table once and stores it in a field, and
' every accessor goes through that field, so a row only works inside a table of the matching type.
' Null handling is split three ways: Is...Null reports whether a field holds DBNull, Set...Null
' stores DBNull, and typed getters fail when the field holds DBNull. Callers are therefore
' expected to test a field before reading it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_GetBloombergIntegrationPositionRow
        Inherits DataRow
        
        ''' <summary>
        ''' Stores DBNull in the Portfolio_Name field. This is how the field is cleared, because the
        ''' value goes through the same indexer as an ordinary assignment, so the table's
        ''' column-change events and column constraints apply to it as well. The DebuggerNonUserCode
        ''' attribute, which every accessor in the file carries, makes the debugger step over the
        ''' member by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortfolio_NameNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the ISIN field holds DBNull, whether it was loaded as a database
        ''' NULL or cleared with SetISINNull. An empty string is a real value, so it gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISINNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the DBNull.Value singleton, so a field cleared here makes IsISINNull
        ''' return True straight away.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISINNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each identifier column is tested on its own. A row with an ISIN but no SEDOL gives False
        ''' from IsISINNull and True from this method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedolNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedolNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the Cusip field and reads nothing else in the row, so it costs one indexer
        ''' lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusipNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusipNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurity_NameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurity_NameNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull and zero are different here. A row whose Position holds 0 returns False, and a
        ''' row whose Position was never filled or was cleared with SetPositionNull returns True, so
        ''' test this before treating the field as a quantity.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPositionNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Works like IsPositionNull but for Weight. The two fields are independent, so a row can
        ''' carry a position with no weight, or the other way round.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Market_Price and Cost_Price are separate columns with separate null states. Code that
        ''' compares the two prices should check both helpers first, since either one alone may be
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarket_PriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarket_PriceNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCost_PriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCost_PriceNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A placeholder date such as Date.MinValue stored in As_of_Date is a value, not DBNull, so
        ''' this returns False for it. Only a real DBNull gives True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAs_of_DateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAs_of_DateNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for New_Classification alone. Clearing or filling the other fields of the
        ''' row leaves the result unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNew_ClassificationNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNew_ClassificationNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPortfolio_Name_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column)
        End Function
        
        ''' <summary>
        ''' Clears only Portfolio_Name_2. Portfolio_Name has its own column and its own helpers, so
        ''' after this call IsPortfolio_NameNull still reports whatever that field held before.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortfolio_Name_2Null()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetMstDistinctByFundStockMasterIDRow
        Inherits DataRow
        
        ''' <summary>
        ''' The typed table that owns this row, cached by the constructor so that each accessor
        ''' reaches its DataColumn without recasting Me.Table. A DataRow belongs to a single table,
        ''' so the reference stays valid for the row's whole life.
        ''' </summary>
        Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
        
        ''' <summary>
        ''' A DataRowBuilder can only come from a DataTable, so rows of this class are made through
        ''' the table, not by calling New. The constructor is also Friend, which keeps it out of
        ''' other assemblies.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder's table is not a
            ' sp_GetMstDistinctByFundStockMasterIDDataTable. Every accessor below relies on this
            ' field being set.
            Me.tablesp_GetMstDistinctByFundStockMasterID = CType(Me.Table,sp_GetMstDistinctByFundStockMasterIDDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the qFundCode field as a String. If the field holds DBNull the read fails, so
        ''' call IsqFundCodeNull first whenever a missing fund code is possible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' In VB, CType of DBNull to String throws InvalidCastException. The Catch replaces
                ' it with a StrongTypingException that names the column and table and keeps the
                ' original exception as the inner one.
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'sp_GetMstDistinctByFundStockMasterID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Stores the value as given. To mark the field missing, call SetqFundCodeNull
                ' rather than relying on an empty string, which IsqFundCodeNull reports as not
                ' null.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as qFundCode. A DBNull stock code raises StrongTypingException
        ''' on read, while the setter stores whatever string it receives.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_GetMstDistinctByFundStockMasterID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is read and written the same way. When the field holds DBNull, only
        ''' IsqMasterIDNull can observe it without an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID follows the same pattern. The exception message names ParcelID and this table
        ''' so the failing field can be found from a log.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this property cannot express a missing date. For a row whose
        ''' MaturityDate is DBNull, IsMaturityDateNull returns True and reading this property throws
        ''' StrongTypingException, and the field is cleared only through SetMaturityDateNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' CType unboxes the stored Date. Only DBNull, or a value that cannot convert
                    ' to Date, reaches the Catch.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A missing yield and a zero yield differ. With DBNull, IsPurchaseYTMNull returns True and
        ''' this getter throws. With 0.0 stored, the getter returns 0 and IsPurchaseYTMNull returns
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Assigning a Double always stores a number. Use SetPurchaseYTMNull to put the
                ' field back to DBNull.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qInvType is the last typed property of this row and uses the same Try/Catch conversion
        ''' as the other String columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When this returns True, reading qFundCode would throw StrongTypingException, so it is
        ''' the guard to use before the getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsqFundCodeNull returns True and the qFundCode getter throws until a new
        ''' value is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcelIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcelIDNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The usual read pattern for a date field is to test this first and read MaturityDate only
        ''' when it returns False. For example, a row loaded with no maturity date returns True here
        ''' and so skips the getter that would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which is the only way to express "no maturity date" because the
        ''' MaturityDate property accepts only real Date values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDateNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the PurchaseYTM getter, and treats a stored 0.0 as present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqInvTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qInvType. Like every Set...Null helper in this row, it writes straight through
        ''' the indexer and leaves the other fields untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqInvTypeNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodValMethod_MainRow
        Inherits DataRow
        
        ''' <summary>
        ''' The cached typed table for this row. The class declares no typed column properties or
        ''' null helpers of its own, so its fields are read and written through the inherited
        ''' DataRow indexer by column name, index or DataColumn.
        ''' </summary>
        Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
        
        ''' <summary>
        ''' Rows come from the owning table's DataRowBuilder. The cast below fails with
        ''' InvalidCastException if that table is not a sp_EodValMethod_MainDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
        Inherits DataRow
        
        ''' <summary>
        ''' Caches the owning typed table in the same way as the other row classes. Every property
        ''' below dereferences this field, so it must be set before any accessor runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the sp_GetMstDistinctByFundStockMasterID row, this getter has no Try. A DBNull
        ''' value therefore reaches the caller as the raw InvalidCastException from CType, without a
        ''' table or column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTrnCode, qProductType and the other String properties below share this shape: a direct
        ''' CType on read and a direct indexer assignment on write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks is read with the same unchecked cast, so a row with no remark raises
        ''' InvalidCastException rather than returning an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleID and SettleGroup are separate columns. Setting one does not change the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MasterBuyID is stored and returned as a String, and no format is checked on either path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType converts the stored value to Short. DBNull raises InvalidCastException, and a
        ''' stored value outside -32768 to 32767 that is not already a Short would raise
        ''' OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
            End Get
            Set
                ' The Short is boxed into the indexer, and the column's declared DataType decides
                ' how it is stored.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its name with qFundCode on the sp_GetMstDistinctByFundStockMasterID row but reads
        ''' this table's own column object. A column from one table cannot be used to index a row of
        ''' the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCDSAcc is read with the same unchecked String cast as the other properties of this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate is a value-type Date with no Try around the cast. A DBNull trade date throws
        ''' InvalidCastException on read, and assigning the property can only store an actual date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
            End Get
            Set
                ' Writes the Date through the indexer, so column-change events fire for TradeDate
                ' as they do for every setter in the file.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
