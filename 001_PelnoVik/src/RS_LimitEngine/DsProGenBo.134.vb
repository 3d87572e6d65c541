' Gives typed, column-by-column access to one row of the
' pLorvoVexPositionMstHstSelectMstNProdDetail table inside the DsProGenBo data set, whose columns
' carry DEV_, BND_, EQT_ and CSH_ prefixes. Each property getter reads its cell through the row's
' table field, which supplies the column objects, and converts the boxed Object with CType. A
' failed conversion, which is what a DBNull cell produces, becomes a StrongTypingException naming
' the column and table. Each setter writes straight into the DataRow indexer, so DataRow's change
' tracking and column events apply. The IsXNull and SetXNull pairs test for or store DBNull, and a
' caller reading a column that may be missing checks the matching IsXNull first.
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DEV_Exchange is a String view of its cell. The two attributes on each member mark it
            ''' as tool-generated and as non-user code, so the debugger's Just My Code stepping
            ''' passes over it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_Exchange() As String
                Get
                    ' Only the read and the conversion sit inside Try, and only
                    ' InvalidCastException is caught; any other exception from the indexer reaches
                    ' the caller as it is.
                    Try 
                        ' Me(column) yields the cell as Object. CType to String goes through the
                        ' Visual Basic runtime conversion, which fails with InvalidCastException
                        ' when the cell holds DBNull. Call IsDEV_ExchangeNull first when the value
                        ' may be missing.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapping keeps the cast failure as InnerException and gives the caller a
                        ' System.Data exception whose message names both the column and the table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_Exchange' in table 'pLorvoVexPositionMstHstSelectMstN"& _ 
                                "ProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment through the DataRow indexer lets DataRow do its usual work: the
                    ' table's ColumnChanging and ColumnChanged events fire, and an attached
                    ' Unchanged row becomes Modified. To store DBNull, use SetDEV_ExchangeNull
                    ' instead.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DEV_MaturityDate returns the cell as a Date, which is System.DateTime in Visual
            ''' Basic.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_MaturityDate() As Date
                Get
                    Try 
                        ' There is no fallback such as Date.MinValue. A DBNull cell makes the
                        ' conversion fail and the getter throws, so IsDEV_MaturityDateNull is how
                        ' to test for a missing date before reading.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MaturityDate' in table 'pLorvoVexPositionMstHstSelec"& _ 
                                "tMstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Date is a value type, so this setter cannot carry a missing value; clearing
                    ' the cell takes SetDEV_MaturityDateNull.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DEV_DerTypeDescription is another String column read with the same wrap-and-rethrow
            ''' pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_DerTypeDescription() As String
                Get
                    Try 
                        ' Any stored text is returned as it is. DBNull is what reaches the catch
                        ' here, and IsDEV_DerTypeDescriptionNull tests for it.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_DerTypeDescription' in table 'pLorvoVexPositionMstHst"& _ 
                                "SelectMstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For a row that has been accepted before, the replaced value stays available
                    ' as the row's Original version until AcceptChanges or RejectChanges is
                    ' called.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_qRank reads its cell as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_qRank() As Double
                Get
                    Try 
                        ' CType to Double does not map DBNull to 0.0; it throws. A missing rank
                        ' and a rank of zero are therefore told apart by IsBND_qRankNull, not by
                        ' the number.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qRank' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                                "etail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Double, including 0.0 or a negative number, is stored as given; this
                    ' property applies no range rule of its own.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_SingleIssue is typed String, so callers receive the cell's text as stored and do
            ''' any interpretation themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_SingleIssue() As String
                Get
                    Try 
                        ' If the row has been deleted, the indexer throws
                        ' DeletedRowInaccessibleException. That type is not an
                        ' InvalidCastException, so it escapes the catch unwrapped.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SingleIssue' in table 'pLorvoVexPositionMstHstSelectMs"& _ 
                                "tNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Frequency is read as a 16-bit Short, range -32768 to 32767.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Frequency() As Short
                Get
                    Try 
                        ' The runtime conversion accepts any numeric object that is in range, so a
                        ' stored 12 of another integer type returns 12. A value above 32767 raises
                        ' OverflowException, which passes the catch untouched.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Frequency' in table 'pLorvoVexPositionMstHstSelectMstN"& _ 
                                "ProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Type and constraint checks on the written value happen inside DataRow; this
                    ' setter passes the Short through without checks of its own.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Coupon is read as a Double under the same DBNull rule as the other numeric
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Coupon() As Double
                Get
                    Try 
                        ' If the cell held a Decimal, CType would convert it to the nearest
                        ' Double. For example, 5.125 converts exactly but 0.1 only approximately,
                        ' so values read here are binary floating point.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The two literals joined by & form one message. For this column it reads:
                        ' The value for column 'BND_Coupon' in table
                        ' 'pLorvoVexPositionMstHstSelectMstNProdDetail' is DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Coupon' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                                "rodDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_MaturityDate is a separate column from DEV_MaturityDate; each property reads and
            ''' writes only its own cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_MaturityDate() As Date
                Get
                    Try 
                        ' The Date conversion returns the stored DateTime unchanged, including any
                        ' time of day and its Kind; nothing rounds it to midnight.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate' in table 'pLorvoVexPositionMstHstSelectM"& _ 
                                "stNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_ExcelBasis is a Short read under the same wrap-and-rethrow rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_ExcelBasis() As Short
                Get
                    Try 
                        ' The runtime conversion would also parse a stored String such as "3" into
                        ' 3; the column type set on the table decides whether that case can arise.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ExcelBasis' in table 'pLorvoVexPositionMstHstSelectMst"& _ 
                                "NProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_HolBasis is another Short column with its own cell and its own DBNull failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_HolBasis() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_HolBasis' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                                "rodDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Spread is read as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Spread() As Double
                Get
                    Try 
                        ' NaN and infinities stored in the cell come back as they are; CType to
                        ' Double does not reject them.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Spread' in table 'pLorvoVexPositionMstHstSelectMstNPr"& _ 
                                "odDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_LCDAdj is read as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_LCDAdj() As Short
                Get
                    Try 
                        ' Zero is a real stored value here, and only DBNull fails the conversion,
                        ' so 0 and a missing value stay distinct.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                                "Detail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_NCDAdj mirrors BND_LCDAdj but reads its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_NCDAdj() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                                "Detail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Each setter touches one cell only; assigning BND_NCDAdj leaves BND_NCD and
                    ' BND_LCDAdj unchanged.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_LCD is read as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_LCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCD' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                                "tail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The ColumnChanged event raised by this write carries BND_LCDColumn as its
                    ' column, so a table-level handler can tell which date changed.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_NCD is read as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_NCD() As Date
                Get
                    Try 
                        ' Inside a BeginEdit block the indexer's default version is Proposed once
                        ' a value is set, so this returns the pending value rather than the
                        ' committed one.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCD' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                                "etail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_MaturityDate4NCD is stored separately from BND_MaturityDate and
            ''' DEV_MaturityDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_MaturityDate4NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate4NCD' in table 'pLorvoVexPositionMstHst"& _ 
                                "SelectMstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Between BeginEdit and EndEdit the written value is held as Proposed. EndEdit
                    ' commits it and CancelEdit discards it.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_qBondType is read as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_qBondType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qBondType' in table 'pLorvoVexPositionMstHstSelectMstN"& _ 
                                "ProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_SpecialValuation is read as a Boolean.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_SpecialValuation() As Boolean
                Get
                    Try 
                        ' Through the Visual Basic runtime, a numeric cell converts with zero as
                        ' False and any other number as True; for example, 2 gives True. DBNull
                        ' still throws, so a missing flag is never read as False.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SpecialValuation' in table 'pLorvoVexPositionMstHstS"& _ 
                                "electMstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_CreditScore is read as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_CreditScore() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_CreditScore' in table 'pLorvoVexPositionMstHstSelect"& _ 
                                "MstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Term is read as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Term() As Short
                Get
                    Try 
                        ' Short times Short yields Short in Visual Basic. For example, 400 * 100 =
                        ' 40000 exceeds 32767 and raises OverflowException when integer overflow
                        ' checks are on.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Term' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                                "ail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_SecuredFlag is typed Short, not Boolean, so callers compare it with numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_SecuredFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SecuredFlag' in table 'pLorvoVexPositionMstHstSelectM"& _ 
                                "stNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EQT_PaidUpCapital is read as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EQT_PaidUpCapital() As Double
                Get
                    Try 
                        ' A Double keeps about 15 to 17 significant digits, so a value like
                        ' 12345678901234567 comes back as the nearest representable Double.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_PaidUpCapital' in table 'pLorvoVexPositionMstHstSelect"& _ 
                                "MstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EQT_UnitTrust is read as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EQT_UnitTrust() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_UnitTrust' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                                "rodDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CSH_qCPCode is read as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CSH_qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_qCPCode' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                                "rodDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CSH_qCshType is read as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CSH_qCshType() As String
                Get
                    Try 
                        ' The result is not trimmed or case-folded here, so comparisons see the
                        ' text exactly as stored.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_qCshType' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                                "rodDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CSH_ForeignBnk is read as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CSH_ForeignBnk() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_ForeignBnk' in table 'pLorvoVexPositionMstHstSelectMst"& _ 
                                "NProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CSH_Basis is the only property here typed Integer, a 32-bit value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CSH_Basis() As Integer
                Get
                    Try 
                        ' The runtime conversion to Integer rounds half to even. A stored 2.5
                        ' would give 2 and 3.5 would give 4, while a stored Integer passes through
                        ' unchanged.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_Basis' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                                "etail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsDEV_qDerTypeNull asks DataRow.IsNull about the column, which returns True exactly
            ''' when the cell holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDEV_qDerTypeNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn)
            End Function
            
            ''' <summary>
            ''' SetDEV_qDerTypeNull stores DBNull in the column, after which IsDEV_qDerTypeNull
            ''' returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDEV_qDerTypeNull()
                ' Convert.DBNull is the same singleton as DBNull.Value. When the column's
                ' AllowDBNull is False, DataRow rejects this write with NoNullAllowedException.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsDEV_CPCodeNull returns True for DBNull only; a stored text value gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDEV_CPCodeNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn)
            End Function
            
            ''' <summary>
            ''' Marking the cell missing counts as a change, so an Unchanged row becomes Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDEV_CPCodeNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsDEV_ExchangeNull is the guard for the DEV_Exchange getter; when it returns True,
            ''' that getter throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDEV_ExchangeNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn)
            End Function
            
            ''' <summary>
            ''' After SetDEV_ExchangeNull, reading DEV_Exchange throws until a string is assigned
            ''' again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDEV_ExchangeNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsDEV_MaturityDateNull pairs with DEV_MaturityDate, whose Date type has no null of
            ''' its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDEV_MaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' SetDEV_MaturityDateNull is how this class clears the maturity date cell, since the
            ''' Date setter cannot pass a missing value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDEV_MaturityDateNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsDEV_DerTypeDescriptionNull tests the description cell for DBNull without reading
            ''' or converting it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDEV_DerTypeDescriptionNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn)
            End Function
            
            ''' <summary>
            ''' Afterwards the row's Current value is DBNull, while any Original value is kept until
            ''' AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDEV_DerTypeDescriptionNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsBND_qRankNull lets a caller tell a missing rank from a stored 0.0 before reading
            ''' BND_qRank.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBND_qRankNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn)
            End Function
            
            ''' <summary>
            ''' Calling SetBND_qRankNull again leaves the cell DBNull, but each call is still a
            ''' write that goes through DataRow's column events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBND_qRankNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
