' Gives typed, named access to the columns of two result tables held in a DataSet subclass, with
' one nested row class per table. Each row reaches its cells through a reference to its owning
' typed table and that table's column objects. Getters read the untyped DataRow indexer and
' convert the boxed cell with CType. Setters write straight back through the same indexer, so
' storage, change tracking and constraint checks all stay in the underlying DataRow. Some getters
' turn the InvalidCastException raised on a DBNull cell into a StrongTypingException, and callers
' can test or clear those columns with the matching Is...Null and Set...Null members.
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class pvGetAgentPaymentTrnDataRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed wrapper over the AgentName cell of this row. The getter never returns Nothing
            ''' for an empty cell: a DBNull value makes it throw, so callers should check
            ''' IsAgentNameNull first when the value may be absent.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentName() As String
                Get
                    ' The Try exists because the DataRow indexer hands back DBNull.Value, not
                    ' Nothing, for an empty cell, and converting DBNull to String fails.
                    Try 
                        ' CType on an Object uses the Visual Basic runtime conversion, so a stored
                        ' string comes back unchanged, while DBNull raises InvalidCastException
                        ' and lands in the Catch below.
                        Return CType(Me(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn),String)
                    Catch e As InvalidCastException
                        ' Rethrows as StrongTypingException with the original cast error as the
                        ' inner exception, so the caller sees which column and table held DBNull.
                        ' For example, reading AgentName on a row whose cell is DBNull reports the
                        ' pvGetAgentPaymentTrnData table by name.
                        Throw New StrongTypingException("The value for column 'AgentName' in table 'pvGetAgentPaymentTrnData' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the DataRow indexer, which checks the value against the
                    ' column's type and constraints and, for a row already in a table, marks the
                    ' row as modified and raises the table's column-change events.
                    Me(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Null test meant to be called before reading AgentName. It returns True exactly when
            ''' the getter would throw because the cell holds DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentNameNull() As Boolean
                ' Delegates to DataRow.IsNull with the cached column object, which avoids a lookup
                ' of the column by name on every call.
                Return Me.IsNull(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears AgentName by storing DBNull rather than Nothing or an empty string, so
            ''' IsAgentNameNull reports True afterwards and the getter throws until a new value is
            ''' assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentNameNull()
                ' Convert.DBNull is the same singleton as DBNull.Value. If the column disallows
                ' nulls, the DataRow rejects this assignment with an exception.
                Me(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class spGetAgentOvrPaymentDetailsRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend constructor: rows are created by the table through a DataRowBuilder, not by
            ''' callers with New, so each row is bound to its table from the start.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because it attaches the row to the table
                ' that Me.Table reads on the next line.
                MyBase.New(rb)
                ' Caches the owning table as its typed class so that every property below can
                ' reach its column objects directly. The cast fails if the builder belongs to any
                ' other table type.
                Me.tablespGetAgentOvrPaymentDetails = CType(Me.Table,spGetAgentOvrPaymentDetailsDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter has no Try, so a DBNull cell surfaces as a plain InvalidCastException
            ''' rather than a StrongTypingException. The same holds for every other property here
            ''' that lacks a Try block.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qOverrideID() As String
                Get
                    ' Returns the cell converted to String, with no trimming or defaulting
                    ' applied.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qOverrideIDColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qOverrideIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseDate converts the boxed cell to a Visual Basic Date (System.DateTime). Date has
            ''' no null form, so an empty cell cannot be represented and the conversion throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseDate() As Date
                Get
                    ' A stored DateTime converts unchanged, including its time-of-day part.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CloseDateColumn),Date)
                End Get
                Set
                    ' The setter stores the full DateTime. Any truncation to a date only would
                    ' have to happen before assignment.
                    Me(Me.tablespGetAgentOvrPaymentDetails.CloseDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qAgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentName on this table follows the same pattern as on pvGetAgentPaymentTrnData but
            ''' reads this table's own AgentName column, so the two rows never share a cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn),String)
                    Catch e As InvalidCastException
                        ' The message is joined with & and a line continuation, so the text
                        ' reaching the caller is one unbroken sentence naming the column and the
                        ' spGetAgentOvrPaymentDetails table.
                        Throw New StrongTypingException("The value for column 'AgentName' in table 'spGetAgentOvrPaymentDetails' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSubAgentcode() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qSubAgentcodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qSubAgentcodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SubAgentName is wrapped for DBNull, while qSubAgentcode above it is not. A row can
            ''' therefore carry a sub-agent code with an empty name, and callers should check
            ''' IsSubAgentNameNull before reading the name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubAgentName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SubAgentName' in table 'spGetAgentOvrPaymentDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCommAssetClass() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qCommAssetClassColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qCommAssetClassColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.AccountCATColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.AccountCATColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CovenantCode may be DBNull. Test it with IsCovenantCodeNull before reading, or the
            ''' getter throws StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CovenantCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CovenantCode' in table 'spGetAgentOvrPaymentDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Amounts such as this one are Decimal, while rates further down are Double. Combining
            ''' them under Option Strict needs an explicit conversion, and Decimal keeps base-ten
            ''' amounts exact where Double would not; for example, 0.1 has no exact Double form.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubAgentSales() As Decimal
                Get
                    ' CType to Decimal converts the boxed cell through the Visual Basic runtime,
                    ' and a DBNull cell raises InvalidCastException because no Try is present.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalSalesComm() As Decimal
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalSalesCommTax() As Decimal
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the amount columns above it, TotalSalesCommIncTax is wrapped for DBNull, so
            ''' an empty cell reports StrongTypingException. Reading it never substitutes zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalSalesCommIncTax() As Decimal
                Get
                    Try 
                        ' A DBNull cell here falls to the Catch, so the caller never receives 0 in
                        ' place of a missing value.
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommIncTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalSalesCommIncTax' in table 'spGetAgentOvrPaymentDetails"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommIncTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubAgentSalesComm() As Decimal
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubAgentSalesCommTax() As Decimal
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubAgentSalesCommIncTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommIncTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SubAgentSalesCommIncTax' in table 'spGetAgentOvrPaymentDeta"& _ 
                                "ils' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommIncTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double rate: reading converts the boxed cell to Double, and a DBNull cell throws
            ''' InvalidCastException directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgencySharingRate() As Double
                Get
                    ' The conversion does no rounding. For instance, a stored 0.25 comes back as
                    ' exactly 0.25, while a value such as 0.1 carries the usual binary
                    ' floating-point approximation.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.AgencySharingRateColumn),Double)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.AgencySharingRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OverrideRate uses the same Double conversion and the same unguarded DBNull behaviour
            ''' as AgencySharingRate.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideRate() As Double
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideRateColumn),Double)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideComm() As Decimal
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideCommTax() As Decimal
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OverrideCommIncTax is wrapped for DBNull, while OverrideComm and OverrideCommTax
            ''' above it are not, so only this one of the three reports StrongTypingException on an
            ''' empty cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OverrideCommIncTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommIncTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OverrideCommIncTax' in table 'spGetAgentOvrPaymentDetails'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.OverrideCommIncTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentID() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.PaymentIDColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.PaymentIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentFlag is exposed as Short. CType narrows the boxed cell to a 16-bit integer,
            ''' and a DBNull cell raises InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentFlag() As Short
                Get
                    ' A boxed value outside the Short range, such as 40000, would make this
                    ' conversion throw OverflowException rather than wrap around.
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.PaymentFlagColumn),Short)
                End Get
                Set
                    ' Assigning a Short boxes it into the row, where the DataRow converts it to
                    ' the column's DataType or throws ArgumentException if it cannot.
                    Me(Me.tablespGetAgentOvrPaymentDetails.PaymentFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName is guarded for DBNull, while qFundCode is not, so a fund code can appear
            ''' without a name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.FundNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundName' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.FundNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAssetClassDesc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CommAssetClassDescColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CommAssetClassDesc' in table 'spGetAgentOvrPaymentDetails' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.CommAssetClassDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExternalFlag follows the same Short conversion rules as PaymentFlag, including the
            ''' overflow and DBNull behaviour.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExternalFlag() As Short
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.ExternalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.ExternalFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReferenceNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.ReferenceNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ReferenceNo' in table 'spGetAgentOvrPaymentDetails' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.ReferenceNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode has no Try, unlike StockName below it, so only the name side reports
            ''' StrongTypingException on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.StockNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockName' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCPCode and CPName are both wrapped for DBNull, so either can be empty independently
            ''' of the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qCPCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCPCode' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.qCPCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CPName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CPNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CPName' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.CPNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UploadFileName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.UploadFileNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UploadFileName' in table 'spGetAgentOvrPaymentDetails' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.UploadFileNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CommIncTax is a guarded Decimal. An empty cell throws StrongTypingException, and a
            ''' zero amount is returned as 0D.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommIncTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CommIncTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CommIncTax' in table 'spGetAgentOvrPaymentDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.CommIncTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NetAgentRate is a guarded Double. Only DBNull is turned into StrongTypingException,
            ''' and any other cast failure takes the same path, because the Catch does not tell them
            ''' apart.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetAgentRate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.NetAgentRateColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NetAgentRate' in table 'spGetAgentOvrPaymentDetails' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.NetAgentRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BusinessType is a guarded String with the same DBNull handling as the other wrapped
            ''' text columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BusinessType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.BusinessTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BusinessType' in table 'spGetAgentOvrPaymentDetails' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.BusinessTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebitBankAccNo is read without a Try, so a DBNull cell surfaces as
            ''' InvalidCastException from the conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitBankAccNo() As String
                Get
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.DebitBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.DebitBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaidStatus is guarded. An empty cell reports StrongTypingException, and the getter
            ''' returns the stored text as is.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaidStatus() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.PaidStatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaidStatus' in table 'spGetAgentOvrPaymentDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetAgentOvrPaymentDetails.PaidStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This null test is bound to this table's AgentName column, separate from the test of
            ''' the same name on the other row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentNameNull() As Boolean
                ' Uses the cached typed table set in the constructor, so it works only on rows
                ' built through that constructor.
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in AgentName. Afterwards IsAgentNameNull returns True and reading
            ''' AgentName throws StrongTypingException until a new value is set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks SubAgentName for DBNull. The check does not look at qSubAgentcode, which may
            ''' still hold a value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSubAgentNameNull() As Boolean
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears SubAgentName only, leaving qSubAgentcode and the other sub-agent amounts
            ''' untouched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSubAgentNameNull()
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when CovenantCode holds DBNull, the case in which its getter would
            ''' throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCovenantCodeNull() As Boolean
                ' Goes through DataRow.IsNull with the column object, so it reflects the current
                ' version of the cell, including edits not yet accepted.
                Return Me.IsNull(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
