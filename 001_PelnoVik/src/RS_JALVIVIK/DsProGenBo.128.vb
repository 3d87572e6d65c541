' Gives code typed access to rows of several result tables held in a DataSet subclass, so callers
' read and write columns through named properties instead of indexing a DataRow by column name and
' casting the object it returns. Each row class keeps a reference to its own typed table, cast
' once in its constructor from the table the DataRowBuilder attached, and every accessor reaches
' its DataColumn through that reference. Getters cast the stored object to the property type: some
' turn a failed cast into a StrongTypingException naming the column and table, and others let the
' raw InvalidCastException through. Paired Is...Null and Set...Null methods test for and store
' DBNull, so a caller should test a nullable column before reading its property.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetBloombergIntegrationPositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears Portfolio_Name by writing DBNull through the row indexer keyed by the DataColumn
        ''' object. Like any column write, this raises the table's column-change events and turns an
        ''' unchanged attached row into a modified one. Afterwards the matching null test for this
        ''' column reports True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortfolio_NameNull()
            ' Convert.DBNull is the same object as DBNull.Value, so code comparing against
            ' DBNull.Value and DataRow.IsNull both see this write as null.
            Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the ISIN cell holds DBNull. An empty string is a real value, so a
        ''' row whose ISIN is "" gives False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISINNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into ISIN. Only DBNull makes IsISINNull report True, so an empty string
        ''' written instead would still count as a present identifier.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISINNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull reads the row's default version. While a BeginEdit is open, this test
        ''' therefore reports on the proposed Security value, not the last accepted one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Security. Inside BeginEdit the write stays proposed until EndEdit, and
        ''' CancelEdit brings back the earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each identifier column has its own null test, independent of the ISIN and Cusip checks,
        ''' so one row can hold any mix of null and filled codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedolNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn)
        End Function
        
        ''' <summary>
        ''' Clears only Sedol. The other identifier columns of the row keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedolNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Cusip holds DBNull, and False for any stored string, including an
        ''' empty one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusipNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusipNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the descriptive Security_Name column on its own, so a row can have a null name
        ''' while Security holds a value, or the other way round.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurity_NameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurity_NameNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. A position of 0 is a stored number, so a row holding 0
        ''' gives False and still counts as having a position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than zero, which keeps "no position reported" apart from "position
        ''' of 0" for any later IsPositionNull test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPositionNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same rule as the position test: a weight of 0.0 is a value and gives False, and only
        ''' DBNull gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DBNull cell cannot be cast to a number, so code deriving figures from Market_Price
        ''' should pass this test before reading the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarket_PriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarket_PriceNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Cost_Price separately from Market_Price. One price can be null while the other is
        ''' present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCost_PriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCost_PriceNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DBNull date and the default Date are different. A cell holding #1/1/0001# is a stored
        ''' date and gives False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAs_of_DateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in As_of_Date. Writing the default Date instead would leave
        ''' IsAs_of_DateNull returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAs_of_DateNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when New_Classification holds DBNull. An empty string counts as a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNew_ClassificationNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNew_ClassificationNull()
            Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Portfolio_Name_2 is tested apart from Portfolio_Name. Clearing one with its Set method
        ''' leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPortfolio_Name_2Null() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column)
        End Function
        
        ''' <summary>
        ''' Clears only Portfolio_Name_2, using the same DBNull write as the other Set...Null
        ''' methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortfolio_Name_2Null()
            Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetMstDistinctByFundStockMasterIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed handle to the owning table. The constructor assigns it once, and every accessor
        ''' below reads it to fetch its DataColumn. Lookups go by column object, so no column name
        ''' string is matched on each access.
        ''' </summary>
        Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so callers in other assemblies
        ''' cannot construct these rows directly with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds this row to the table carried by the builder. It must run
            ' first because Me.Table is read on the next line.
            MyBase.New(rb)
            ' Casts the untyped Table once, so accessors need no cast of their own. The cast
            ' throws InvalidCastException if the builder's table is of any other type.
            Me.tablesp_GetMstDistinctByFundStockMasterID = CType(Me.Table,sp_GetMstDistinctByFundStockMasterIDDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter reads the cell as Object and casts it to String. A DBNull cell makes CType
        ''' throw InvalidCastException, which is rethrown as StrongTypingException naming qFundCode
        ''' and this table, so call IsqFundCodeNull first when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is passed as the inner exception, so its message
                    ' and stack stay available to a handler that catches StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GetMstDistinctByFundStockMasterID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Assigns through the row indexer. The DataTable converts the value to the
                ' column's DataType and applies any constraints defined on the column at the
                ' moment of the write.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the same way as qFundCode. A DBNull cell raises StrongTypingException naming
        ''' qStockCode, so guard the read with IsqStockCodeNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_GetMstDistinctByFundStockMasterID' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is read and returned as a String. DBNull is turned into StrongTypingException
        ''' in the same way as the other string columns of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ParcelID read follows the same cast-and-wrap path. Test IsParcelIDNull first
        ''' wherever a row may lack it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this property cannot express null. Assigning Nothing in VB
        ''' gives #1/1/0001#, which is stored as a real date, and IsMaturityDateNull then returns
        ''' False. Use SetMaturityDateNull to clear the column instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' CType unboxes the stored Date. DBNull cannot be unboxed to Date, and the
                    ' resulting InvalidCastException is caught just below.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMasterID' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double is a value type as well. Assigning Nothing stores 0.0, so after PurchaseYTM =
        ''' Nothing, IsPurchaseYTMNull() returns False and the getter returns 0. A zero yield and a
        ''' missing yield are told apart only through the Is/Set null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    ' Unboxes the stored Double. A DBNull cell fails here and reaches the caller
                    ' as StrongTypingException.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last typed property of the row. It uses the same String cast and
        ''' StrongTypingException wrapping as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Callers use this guard before reading qFundCode. It returns True when the cell holds
        ''' DBNull, which is the case in which the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading qFundCode throws StrongTypingException until a new value is
        ''' assigned through the property setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when qStockCode holds DBNull. An empty string gives False and reads back as
        ''' "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into qStockCode. The qFundCode and qMasterID cells of the row are left
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading qMasterID, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears qMasterID. Until it is reassigned, reading the property throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull in ParcelID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcelIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ParcelID, and the row's change events fire as for any write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcelIDNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The MaturityDate property can never return null, so this test is the only way shown here
        ''' to tell a missing maturity date from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears MaturityDate to DBNull. This differs from assigning Nothing to the property,
        ''' which stores #1/1/0001#.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDateNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. A stored yield of 0 gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which keeps "no yield" apart from a yield of 0.0 written through the
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when qInvType holds DBNull, the case in which its getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqInvTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qInvType. Later reads throw until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqInvTypeNull()
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodValMethod_MainRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed handle to the owning table, set by the constructor below.
        ''' </summary>
        Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
        
        ''' <summary>
        ''' Follows the same construction pattern as the other rows. The base constructor binds the
        ''' row to the builder's table, and then that table is cast to its typed class and kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The base binding must happen before Me.Table is read. The typed table reference cast
        ''' here is what every column accessor below dereferences.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try wrapper. A DBNull cell therefore reaches the caller as the
        ''' InvalidCastException raised by CType, not as StrongTypingException, so a handler
        ''' catching only StrongTypingException will not see it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' Reads the same way as qEventTrxID: the stored object is cast to String directly,
                ' and any cast failure propagates unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' The same direct-cast read, applied to the qProductType column.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                ' Returns Remarks through a direct String cast, with no null wrapping.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                ' SettleID and SettleGroup are separate columns, each read through its own
                ' DataColumn from the typed table.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same direct-cast pattern, applied to the voucher column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads MasterBuyID as a String. Any failed cast surfaces as InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType unboxes a stored Short. Because Short is a value type, assigning Nothing stores 0
        ''' rather than DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                ' A DBNull cell cannot be unboxed to Short, so this read throws
                ' InvalidCastException straight to the caller.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is independent of qFundCode in the other row class. It resolves its column
        ''' through this row's own table reference, so the two never read each other's cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads qCDSAcc through the same direct String cast as the other properties of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so assigning Nothing stores #1/1/0001#. A DBNull cell makes the
        ''' getter throw InvalidCastException, because there is no wrapper here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
