' Nested typed DataRow classes inside the DsProGenBo DataSet give named, typed access to the
' columns of several result tables: net proceeds and mark-to-market, fund face value and cost
' totals, market value by asset class, broker exposure, tax gains by fund, financial year bounds
' and settlement detail. Each row reaches its owning typed table through a cached field, and every
' property, IsXNull and SetXNull call passes that table's column object to the base DataRow
' indexer, so the values live in the DataTable's column storage. Columns that may hold DBNull get
' an IsXNull test and a SetXNull writer that stores DBNull, and where their property appears its
' getter turns the failed cast into StrongTypingException. Callers should test IsXNull before
' reading such a property, while getters without a Try block let a raw InvalidCastException escape
' on DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code.
            ''' The TranProceed getter casts the stored Object straight to Decimal with no Try
            ''' block, so a DBNull here surfaces as a bare InvalidCastException, not the
            ''' StrongTypingException that the wrapped getters throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.TranProceedColumn),Decimal)
                End Get
                Set
                    ' The Decimal is boxed and handed to the DataRow indexer, which checks it
                    ' against the column's type and stores it in the table; while the row is
                    ' inside BeginEdit the new value stays proposed until EndEdit.
                    Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.TranProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' The base IsNull compares the current value with DBNull, so this returns True for
                ' a row loaded from a query whose StockCurrency came back as SQL NULL, and False
                ' once any value is stored.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' Convert.DBNull is the same object as DBNull.Value; writing it is how the column
                ' is cleared, after which IsStockCurrencyNull returns True.
                Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                ' Same pairing as StockCurrency: test with IsFundCurrencyNull before reading the
                ' value and clear it with SetFundCurrencyNull rather than storing a placeholder.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.FundCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.FundCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchgRateNull() As Boolean
                ' Test this before using the rate, because SetExchgRateNull stores DBNull rather
                ' than any default, so a cleared rate can be told apart from every real one.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.ExchgRateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchgRateNull()
                ' Clearing the rate marks the row as modified just as any other write does, so a
                ' later update sends NULL for this column.
                Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.ExchgRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMtmNull() As Boolean
                ' Reading Mtm while this returns True fails in the cast, so this check is the
                ' guard callers need before every read of that column.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.MtmColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMtmNull()
                ' After this call IsMtmNull returns True until a real value is written back
                ' through the row indexer.
                Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.MtmColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pGetTrnTotFVCostByFundByDateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row, set once in the constructor; every accessor below
            ''' reaches its column objects through it instead of looking columns up by name.
            ''' </summary>
            Private tablepGetTrnTotFVCostByFundByDate As pGetTrnTotFVCostByFundByDateDataTable
            
            ''' <summary>
            ''' Friend scope keeps construction inside this assembly, so rows come from the typed
            ''' table's row factory with a DataRowBuilder rather than from New in outside code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to the table carried by the builder, which
                ' has to happen first because the next line reads Me.Table.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to any other table
                ' type, so a row of this class always points at a
                ' pGetTrnTotFVCostByFundByDateDataTable.
                Me.tablepGetTrnTotFVCostByFundByDate = CType(Me.Table,pGetTrnTotFVCostByFundByDateDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' No Try block and no IsqFundCodeNull pair: the getter assumes qFundCode
                    ' always holds a string, and a DBNull there ends in an unwrapped
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepGetTrnTotFVCostByFundByDate.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotCostFC() As Decimal
                Get
                    ' Example: if the query returned NULL for TotCostFC, the indexer yields
                    ' DBNull, CType to Decimal throws InvalidCastException, and the Catch rethrows
                    ' it as StrongTypingException with the first exception as InnerException; with
                    ' 1250.75 stored, the getter just returns 1250.75.
                    Try 
                        Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotCostFC' in table 'pGetTrnTotFVCostByFundByDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any value the indexer can convert to the column's type is accepted; one it
                    ' cannot convert makes the indexer throw instead of storing it.
                    Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotFaceValue() As Decimal
                Get
                    ' TotFaceValue follows the same rule as TotCostFC: DBNull becomes a
                    ' StrongTypingException, so call IsTotFaceValueNull first when the total may
                    ' be missing.
                    Try 
                        Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split into two literals joined with & only to keep the
                        ' line short; at run time it reads as one sentence ending in DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotFaceValue' in table 'pGetTrnTotFVCostByFundByDate' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the fund had no cost total in the result, which is the case where reading
            ''' TotCostFC would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotCostFCNull() As Boolean
                Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears the cost total; a later read of TotCostFC throws until a Decimal is written
            ''' again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotCostFCNull()
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before summing TotFaceValue across rows, since one DBNull row stops the
            ''' loop with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull through the same column object the getter reads, so IsTotFaceValueNull
            ''' turns True at once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotFaceValueNull()
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pGetMVFCByAssetClassRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning typed table for this row, cached so TotMV and qAssetClass reach their columns
            ''' without a name lookup.
            ''' </summary>
            Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Same cast as in the other row classes: a builder from a different table type
                ' fails here, before any accessor can run.
                Me.tablepGetMVFCByAssetClass = CType(Me.Table,pGetMVFCByAssetClassDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotMV() As Decimal
                Get
                    Try 
                        ' Example: an asset class with no market value returns DBNull; the cast
                        ' fails and the caller gets StrongTypingException, while 98000.5 stored
                        ' comes back unchanged as a Decimal.
                        Return CType(Me(Me.tablepGetMVFCByAssetClass.TotMVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotMV' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' In Visual Basic, CType of DBNull to String throws InvalidCastException
                        ' and does not yield Nothing, so even this string column needs the Try
                        ' wrapper and an IsqAssetClassNull check.
                        Return CType(Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing a string makes IsqAssetClassNull False; storing DBNull is done
                    ' through SetqAssetClassNull instead.
                    Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotMVNull() As Boolean
                ' Call before TotMV when rows may carry no value, such as a grouping row whose
                ' total came back NULL.
                Return Me.IsNull(Me.tablepGetMVFCByAssetClass.TotMVColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotMVNull()
                Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                ' True when the row carries no asset class label; check this before reading
                ' qAssetClass to avoid the StrongTypingException.
                Return Me.IsNull(Me.tablepGetMVFCByAssetClass.qAssetClassColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                ' After this, qAssetClass cannot be read until a string is stored again.
                Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionTrnFundBrokerExpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Broker exposure for one fund, keyed by qCPCode. Its shape matches
            ''' pLorvoVexPositionTrnComBrokerExpRow, but the two are distinct types and cannot be
            ''' passed in place of each other.
            ''' </summary>
            Private tablepLorvoVexPositionTrnFundBrokerExp As pLorvoVexPositionTrnFundBrokerExpDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Binds the cached field to the fund table type; a builder for the company broker
                ' table would fail this cast even though the columns match.
                Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(Me.Table,pLorvoVexPositionTrnFundBrokerExpDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummAmount() As Decimal
                Get
                    Try 
                        ' Reading CummAmount on a row whose amount is DBNull raises
                        ' StrongTypingException naming this table, which tells the two broker
                        ' tables apart in error reports.
                        Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnFundBrokerExp' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' qCPCode is read with no Try block and has no IsNull pair, so the getter
                    ' expects a value in every row; a DBNull there escapes as
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCummAmountNull() As Boolean
                ' Test this before adding CummAmount into a running exposure, because the getter
                ' cannot return a number for DBNull.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCummAmountNull()
                ' Clears the cumulative amount to DBNull; IsCummAmountNull then returns True.
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionTrnComBrokerExpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table for the company-wide broker exposure rows, set in the constructor and
            ''' read by every accessor in this class.
            ''' </summary>
            Private tablepLorvoVexPositionTrnComBrokerExp As pLorvoVexPositionTrnComBrokerExpDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast pins the row to pLorvoVexPositionTrnComBrokerExpDataTable; a row made
                ' for the fund table cannot be built here.
                Me.tablepLorvoVexPositionTrnComBrokerExp = CType(Me.Table,pLorvoVexPositionTrnComBrokerExpDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummAmount() As Decimal
                Get
                    Try 
                        ' Same wrapping as the fund version: DBNull in CummAmount becomes
                        ' StrongTypingException with the cast failure kept as InnerException.
                        Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnComBrokerExp' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' Unwrapped cast: qCPCode is expected to hold a value in each row, and DBNull
                    ' there ends in InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCummAmountNull() As Boolean
                ' Guard for CummAmount reads; True means the amount came back NULL or was cleared
                ' with SetCummAmountNull.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCummAmountNull()
                ' Writing DBNull here leaves qCPCode untouched; only the amount is cleared.
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_TaxGainsDisposalByFundRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table for tax gains on disposal, grouped by fund and report group, cached for
            ''' all accessors in this class.
            ''' </summary>
            Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Fails with InvalidCastException if the builder's table is not
                ' sp_TaxGainsDisposalByFundDataTable.
                Me.tablesp_TaxGainsDisposalByFund = CType(Me.Table,sp_TaxGainsDisposalByFundDataTable)
            End Sub
            
            ''' <summary>
            ''' Date is a reserved word in Visual Basic, so the property is named _Date, as are
            ''' Is_DateNull and Set_DateNull, while the column and the error text keep the name
            ''' Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _Date() As Date
                Get
                    Try 
                        ' CType of DBNull to Date throws InvalidCastException, which the Catch
                        ' turns into StrongTypingException; check Is_DateNull first when a
                        ' disposal may have no date.
                        Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    Try 
                        ' FundCode may be DBNull in this table, unlike qFundCode in the cost
                        ' totals, so read it only after IsFundCodeNull returns False.
                        Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp() As String
                Get
                    Try 
                        ' RptGrp is a grouping label; a NULL group gives StrongTypingException on
                        ' read, so group rows only after checking IsRptGrpNull.
                        Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RptGrp' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Total is a Double, while the other money columns in these rows are Decimal; adding
            ''' it to Decimal amounts needs an explicit conversion, and binary rounding can apply.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Total() As Double
                Get
                    Try 
                        ' Example: a stored Total of 1500.25 comes back as the Double 1500.25,
                        ' while DBNull raises StrongTypingException instead of giving 0.
                        Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Is_DateNull() As Boolean
                ' Checks the Date column behind _Date; True means the disposal row carries no
                ' date.
                Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.DateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Set_DateNull()
                ' Clears the Date column so that _Date throws on read until a Date is stored
                ' again.
                Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                ' True when FundCode is DBNull, the case in which reading FundCode throws.
                Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                ' Clears FundCode through the same column object its getter uses.
                Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRptGrpNull() As Boolean
                ' Guard for RptGrp reads; True when the report group is missing.
                Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRptGrpNull()
                ' Clears RptGrp to DBNull, so IsRptGrpNull turns True.
                Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalNull() As Boolean
                ' Check this before adding Total into sums, since a NULL total throws rather than
                ' counting as zero.
                Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.TotalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalNull()
                ' Clears Total; a later read throws until a Double is written again.
                Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetFinYearStartRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table holding the financial year start, cached for YearStart and its null
            ''' helpers.
            ''' </summary>
            Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties this row to sp_GetFinYearStartDataTable and fails for any other
                ' table type.
                Me.tablesp_GetFinYearStart = CType(Me.Table,sp_GetFinYearStartDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YearStart() As Date
                Get
                    Try 
                        ' Example: a YearStart of 1 July in the row comes back as that Date, while
                        ' DBNull, such as when no year start was found, raises
                        ' StrongTypingException.
                        Return CType(Me(Me.tablesp_GetFinYearStart.YearStartColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'YearStart' in table 'sp_GetFinYearStart' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetFinYearStart.YearStartColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsYearStartNull() As Boolean
                ' Test this before reading YearStart, because the getter cannot return a Date for
                ' DBNull.
                Return Me.IsNull(Me.tablesp_GetFinYearStart.YearStartColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetYearStartNull()
                ' Clears YearStart to DBNull; IsYearStartNull then returns True.
                Me(Me.tablesp_GetFinYearStart.YearStartColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetFinYearEndRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table holding the financial year end, cached for YearEnd and its null helpers.
            ''' </summary>
            Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Fails with InvalidCastException if the builder's table is not
                ' sp_GetFinYearEndDataTable.
                Me.tablesp_GetFinYearEnd = CType(Me.Table,sp_GetFinYearEndDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YearEnd() As Date
                Get
                    Try 
                        ' A DBNull YearEnd fails the Date cast and is rethrown as
                        ' StrongTypingException naming the column and table.
                        Return CType(Me(Me.tablesp_GetFinYearEnd.YearEndColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'YearEnd' in table 'sp_GetFinYearEnd' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsYearEndNull() As Boolean
                ' Guard for YearEnd reads; True when the end date is DBNull.
                Return Me.IsNull(Me.tablesp_GetFinYearEnd.YearEndColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetYearEndNull()
                ' Writes DBNull to YearEnd, after which the getter throws until a Date is stored.
                Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexSettlementMasterDetailSelectRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Sets tablepLorvoVexSettlementMasterDetailSelect, which every accessor in this
                ' class reads; the cast fails if the builder's table is another type.
                Me.tablepLorvoVexSettlementMasterDetailSelect = CType(Me.Table,pLorvoVexSettlementMasterDetailSelectDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSettleID() As String
                Get
                    ' No Try block and no IsNull helper for qSettleID: the column is treated as
                    ' always set, and DBNull gives an unwrapped InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' qEventTrxID follows the same rule as qSettleID: a direct String cast that
                    ' throws InvalidCastException on DBNull.
                    Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    ' SettleDate is cast straight to Date, so a DBNull settle date throws
                    ' InvalidCastException rather than StrongTypingException, and no null test for
                    ' it is offered.
                    Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
