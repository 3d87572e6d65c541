' Exposes one row of the v_LorvoVexPositionMstHst table in the DsProGenBo dataset as typed
' properties, each reading or writing a single column through the DataRow indexer. The column
' object comes from the row's table reference rather than from a name string. Getters turn the
' stored Object into the property type with CType, and fall into two groups. In one group a failed
' cast escapes as a raw InvalidCastException; in the other it is caught and rethrown as
' StrongTypingException naming the column and table. Setters write the value straight back, so
' type checks, change events and row-state changes all come from DataRow itself, and the row keeps
' no state of its own beyond its cells.
Imports System
Imports System.Data
Imports System.Diagnostics

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute on this and every accessor marks it as non-user
            ''' code, so with Just My Code enabled the debugger steps over the property body and
            ''' stops in the caller instead. The second attribute only labels the member for tools
            ''' and has no effect on behaviour at run time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    ' In Visual Basic, CType from Object runs a run-time conversion rather than a
                    ' bare unbox, so a boxed Double comes back directly. If the cell holds
                    ' DBNull.Value the conversion throws InvalidCastException, and this getter has
                    ' no catch. The caller therefore sees that raw exception and must test the
                    ' cell for DBNull before reading when the column can be empty.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn),Double)
                End Get
                Set
                    ' Assigning through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. Outside an explicit BeginEdit, it also moves a row
                    ' that is attached and Unchanged to the Modified state. A value the column
                    ' cannot hold is rejected by DataRow, not by this property.
                    Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    ' Same direct-cast pattern as Ratio: the Double is returned exactly as stored,
                    ' with no range or sign check, so a zero or negative value passes through
                    ' unchanged.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' Worked case: a cell holding 4.25 as a Double returns 4.25, while a cell
                    ' holding DBNull.Value throws InvalidCastException, not StrongTypingException.
                    ' Code that catches only StrongTypingException around these reads will not
                    ' intercept this failure.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' Reading as Decimal keeps base-ten digits exactly, so an amount such as
                    ' 1234.56 compares equal to the literal 1234.56D. The Double properties of
                    ' this row cannot promise that, because 0.1 plus 0.2 in Double is not equal to
                    ' 0.3.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn),Decimal)
                End Get
                Set
                    ' In arithmetic that mixes this Decimal with one of the row's Double
                    ' properties, Visual Basic widens the Decimal to Double. The result loses the
                    ' exact base-ten digits unless the Double side is first converted to Decimal
                    ' explicitly.
                    Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    ' For a String target, CType on DBNull.Value throws InvalidCastException
                    ' rather than returning Nothing or an empty string. A blank cell therefore
                    ' fails here just as it does in the numeric getters above.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' This Decimal getter, like the other unwrapped ones, returns the stored
                    ' amount as is; any rounding or scale is whatever the cell already holds.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' CType to Short follows Visual Basic's narrowing rules. A boxed Int16 such as
                    ' 12 returns 12, while a boxed wider integer such as 40000 would raise
                    ' OverflowException, because Short only holds -32768 to 32767.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn),Short)
                End Get
                Set
                    ' The setter accepts any Short, negative values included; nothing in this
                    ' class limits the range or the allowed codes.
                    Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Date is Visual Basic's name for System.DateTime. The getter returns the
                    ' stored value with its time of day and Kind untouched, and an empty cell
                    ' again surfaces as InvalidCastException.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn),Date)
                End Get
                Set
                    ' The full DateTime, time part included, is written. Callers that want only
                    ' the calendar day must truncate first, for example with value.Date, or later
                    ' comparisons against midnight values will not match.
                    Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    ' This getter and the others built the same way wrap the cast in Try. An empty
                    ' cell is then reported through System.Data.StrongTypingException, whose
                    ' message names both the column and the table, and the original
                    ' InvalidCastException is kept as the inner exception.
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn),String)
                    Catch e As InvalidCastException
                        ' The Catch takes every InvalidCastException from the conversion, not only
                        ' those caused by DBNull. A cell holding some other unconvertible value
                        ' would also produce this message, and the inner exception carries the
                        ' actual cause.
                        Throw New StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Unlike the getter, the setter has no Try. Errors raised by DataRow on
                    ' assignment, such as a read-only column or a failed type conversion, reach
                    ' the caller unchanged.
                    Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KLSESectorName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KLSESectorName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PlaceFlag() As Short
                Get
                    Try 
                        ' Only InvalidCastException is caught here. An OverflowException from
                        ' narrowing a stored integer outside the Short range passes through
                        ' without the StrongTypingException wrapper.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Short is stored as given, with no mapping to Boolean and no check
                    ' against a set of allowed flag values.
                    Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' A currency code is returned exactly as stored: no trimming, case change
                        ' or length check, so trailing spaces in the cell reach the caller.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SpecialValuation() As Short
                Get
                    Try 
                        ' Same wrapped Short conversion as PlaceFlag: a blank cell gives
                        ' StrongTypingException, while an out-of-range integer gives
                        ' OverflowException.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn),Short)
                    Catch e As InvalidCastException
                        ' The message is joined across two source lines with the & operator. The
                        ' resulting text matches the other messages in this class, ending with "is
                        ' DBNull." followed by nothing else.
                        Throw New StrongTypingException("The value for column 'SpecialValuation' in table 'v_LorvoVexPositionMstHst' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qManagerCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Try 
                        ' For this wrapped Double, a blank cell produces StrongTypingException
                        ' instead of the raw InvalidCastException that Ratio or PriceCurr give.
                        ' Callers reading both kinds must be ready for either exception type.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IssuedSize' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTypeDesc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' The value is handed back as a Short; any meaning of zero versus non-zero
                        ' is left to callers, since no comparison is made here.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Inactive' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCountryID' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    ' Unlike the wrapped properties just before it, this Integer getter has no
                    ' Catch, so an empty cell reaches the caller as InvalidCastException. A boxed
                    ' Int32 returns directly, while a boxed Int64 beyond the Int32 range would
                    ' raise OverflowException.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn),Integer)
                End Get
                Set
                    ' Storing through the indexer means DataRow, not this property, decides
                    ' whether the new value violates a constraint on the table. Such a failure is
                    ' raised at assignment time.
                    Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    ' A Decimal read with no Catch: a filled cell returns its exact amount, and
                    ' DBNull.Value throws InvalidCastException to the caller.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FG1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FG1Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FG1' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.FG1Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        ' Codes read this way are plain strings. Comparing them with another code
                        ' uses whatever comparison the caller chooses, since nothing here
                        ' normalises case or whitespace.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCPCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CPName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValuationMethod() As Integer
                Get
                    Try 
                        ' A wrapped Integer conversion: DBNull.Value yields StrongTypingException
                        ' naming ValuationMethod, while a stored Int16 or Byte widens to Integer
                        ' without error.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValuationMethodColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValuationMethod' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.ValuationMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' This Integer and the next one return whatever number is stored. No mapping
                    ' to named values is done, so callers must interpret the codes themselves.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qMasterFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' A Double read with no Catch. Multiplying a price by this value in Double
                    ' inherits binary rounding, so products of decimal-looking numbers may differ
                    ' from the exact result in their last digits.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.fRefPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' A Short read without the StrongTypingException wrapper, so an empty cell and
                    ' an oversized stored integer both surface as their own raw exceptions.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.iDeltaColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    ' This String getter has no Catch, unlike the wrapped String getters above. A
                    ' blank key therefore throws InvalidCastException rather than returning
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' Same unwrapped String conversion as vaHedgeTagKey; an empty cell makes the
                    ' read throw instead of yielding a default value.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qBankAccNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    ' A Decimal read with no range check or rounding; whatever amount the cell
                    ' holds is returned as is.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.TestValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        ' The last two properties go back to the wrapped form, so a blank issuer
                        ' code raises StrongTypingException. That message text names qIssuerCode
                        ' and the table.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIssuerCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIssuerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qIssuerCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerGrpCode() As String
                Get
                    Try 
                        ' The wrapped read mirrors qIssuerCode, with the message naming
                        ' qIssuerGrpCode. No link between the two codes is checked when either one
                        ' is read.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIssuerGrpCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIssuerGrpCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with the other setters, the value is stored without checking its relation
                    ' to other columns in the row. Keeping related codes consistent is up to the
                    ' caller.
                    Me(Me.tablev_LorvoVexPositionMstHst.qIssuerGrpCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
