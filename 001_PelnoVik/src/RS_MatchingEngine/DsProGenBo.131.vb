' Typed ADO.NET row classes for several result tables in the DsProGenBo data set give each column
' a typed property over the untyped DataRow indexer. Rows are never constructed directly: the
' owning DataTable builds them through a DataRowBuilder, and each constructor caches that table in
' a field cast to its typed class. Each property reads or writes through one of the column objects
' that table exposes. Getters convert the stored Object with CType. The ZALRORENTranCis row adds
' IsXNull/SetXNull pairs and converts a DBNull date read into a StrongTypingException; the other
' rows' getters let a DBNull surface as a plain InvalidCastException.
Imports System
Imports System.Data

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_BBG_ZALRORENTranCisRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reading goes through the cached table's Trade_DateColumn, so the row must belong to
            ''' a table of the typed sp_BBG_ZALRORENTranCis class. For a stored value of 2021-03-15
            ''' the getter returns that Date; for DBNull it throws rather than returning
            ''' Date.MinValue or Nothing. Callers that may meet empty dates should test
            ''' IsTrade_DateNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Trade_Date() As Date
                Get
                    ' Only InvalidCastException is caught, so other DataRow failures pass through
                    ' unchanged, such as the exception raised when the current version of a
                    ' deleted row is read.
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn),Date)
                    Catch e As InvalidCastException
                        ' Converting DBNull to Date is what throws the InvalidCastException, so
                        ' the message assumes that cause. The original exception is kept as
                        ' InnerException for diagnosis.
                        Throw New StrongTypingException("The value for column 'Trade Date' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer runs the DataTable's normal column-change
                    ' handling and conversion to the column's DataType. The value is only stored
                    ' in the in-memory row until the data set is written back elsewhere.
                    Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Follows the same guarded pattern as Trade_Date, bound to Settlement_DateColumn. A
            ''' DBNull settlement date throws StrongTypingException, and IsSettlement_DateNull is
            ''' the matching check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Settlement_Date() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Settlement Date' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This works with SetSecurityNull as a pair: IsSecurityNull returns True right after
            ''' SetSecurityNull and False after any non-null value is assigned. The typed Security
            ''' accessor itself sits in the other part of this partial class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                ' Storing System.Convert.DBNull, not Nothing, is how a DataRow marks a column as
                ' empty. If the column disallows nulls, DataRow raises its usual constraint
                ' exception at this point.
                Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the Quantity column currently holds DBNull. Call it before any typed
            ''' Quantity read that would fail on an empty value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsQuantityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetQuantityNull()
                ' Clears Quantity to DBNull, so IsQuantityNull then returns True.
                Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the Side column is DBNull. Use it as the guard for typed reads of
            ''' that column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSideNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.SideColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSideNull()
                ' Marks Side as empty with DBNull rather than storing an empty string, so
                ' IsSideNull can tell the two apart.
                Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the Price column is DBNull, so a caller can skip a typed read that
            ''' would throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                ' Sets Price to DBNull. This is the only way to empty the column through the typed
                ' API, because a typed numeric setter cannot take DBNull.
                Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the Account column is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountNull()
                ' Stores DBNull in Account, which makes IsAccountNull return True until a value is
                ' assigned again.
                Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the Broker column is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBrokerNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBrokerNull()
                ' Stores DBNull in Broker, which makes IsBrokerNull return True until a value is
                ' assigned again.
                Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This is the guard for the Trade_Date getter. When it returns True, reading
            ''' Trade_Date throws StrongTypingException; when it returns False, the getter returns
            ''' the stored Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrade_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrade_DateNull()
                ' The Date-typed Trade_Date setter cannot store an empty value, so this is the
                ' only typed way to clear the column. After the call, IsTrade_DateNull is True and
                ' the Trade_Date getter throws.
                Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Settlement_Date getter, read through the same Settlement_DateColumn,
            ''' so its result tells whether that getter will throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettlement_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettlement_DateNull()
                ' Clears Settlement_Date to DBNull, the one typed way to empty it. Assigning a
                ' Date afterwards makes IsSettlement_DateNull False again.
                Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _RadarAuditTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the typed owning table and is set once in the constructor. Each property reads
            ''' its column objects from it, so it must not be reassigned.
            ''' </summary>
            Private table_RadarAuditTrn As _RadarAuditTrnDataTable
            
            ''' <summary>
            ''' The owning _RadarAuditTrnDataTable calls this when it creates a row, so it is Friend
            ''' and takes the builder that links the new row to its table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The base constructor must run first, because Me.Table is only available after
                ' it. The cast throws InvalidCastException if the builder belongs to a table of
                ' another type.
                Me.table_RadarAuditTrn = CType(Me.Table,_RadarAuditTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the ZALRORENTranCis dates, no row class here offers an IsXNull check. A
            ''' DBNull FundName makes CType throw InvalidCastException directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.FundNameColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Converts the stored value to String with CType. DBNull throws InvalidCastException,
            ''' the same as in the other _RadarAuditTrn getters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attribute() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.AttributeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.AttributeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvType() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.nvTypeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.nvTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitType() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.LimitTypeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.LimitTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The stored value is converted to Decimal with VB CType. DBNull throws, and a value
            ''' that cannot convert to Decimal also throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnTestValue() As Decimal
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.mnTestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.mnTestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Decimal conversion as mnTestValue, bound to mnDenoColumn. Nothing here checks
            ''' the value, so a zero is returned as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnDeno() As Decimal
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.mnDenoColumn),Decimal)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.mnDenoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns a Double, not a Decimal, so arithmetic mixing it with mnTestValue or mnDeno
            ''' needs an explicit conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fMandate() As Double
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.fMandateColumn),Double)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.fMandateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the stored code string unchanged. There is no trimming or case handling
            ''' here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Co_ID() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.Co_IDColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.Co_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor for ValueDateColumn. A DBNull stored date throws InvalidCastException
            ''' because this row has no StrongTypingException wrapper.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.ValueDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spRollTBRow
            Inherits DataRow
            
            ''' <summary>
            ''' Caches the typed spRollTB table. This class defines no column properties, so any
            ''' column values are reached only through the base DataRow indexer.
            ''' </summary>
            Private tablespRollTB As spRollTBDataTable
            
            ''' <summary>
            ''' Called by spRollTBDataTable when it builds a row. The later cast requires that the
            ''' builder belongs to that table type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablespRollTB = CType(Me.Table,spRollTBDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_UpdateRatingStageFrmBPAMStaticRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for this row. The class adds nothing past the constructor, so
            ''' it exposes only inherited DataRow members.
            ''' </summary>
            Private tablesp_UpdateRatingStageFrmBPAMStatic As sp_UpdateRatingStageFrmBPAMStaticDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_UpdateRatingStageFrmBPAMStatic = CType(Me.Table,sp_UpdateRatingStageFrmBPAMStaticDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_UpdateBNDStagePdfHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for this row. As with spRollTBRow, no typed column accessors
            ''' are declared in this class.
            ''' </summary>
            Private tablesp_UpdateBNDStagePdfHst As sp_UpdateBNDStagePdfHstDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_UpdateBNDStagePdfHst = CType(Me.Table,sp_UpdateBNDStagePdfHstDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            Inherits DataRow
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The field is declared in another part of this partial class. The cast throws
                ' InvalidCastException if the row is built for a table of a different type.
                Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
            End Sub
            
            ''' <summary>
            ''' Converts the stored value to Integer with CType. No null check exists in this part
            ''' of the class, so a DBNull value throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Returns the stored HistoryDate. A DBNull value throws InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.HistoryDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ParcelIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MaturityDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.FundNameColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.FundNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor. The value is returned exactly as stored, with no rounding or
            ''' scaling applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.CostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.CostFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.StatusColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.BookValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.BookValue1IntColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.LastMarketValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.AccruedInterestColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.LCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.NCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.UTFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.UTFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ValueYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PriceCurrColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.StockCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.StockCurrencyColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
