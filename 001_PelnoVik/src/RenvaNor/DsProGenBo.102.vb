' Provides typed access to the columns of three kinds of DataRow nested in the DsProGenBo DataSet.
' Each property reads or writes one cell through a column object taken from the row's typed table
' field. The getter casts the stored Object to String, Decimal, Date, Boolean or Short, and the
' setter hands the value to the DataRow indexer. Some getters catch InvalidCastException and
' rethrow it as StrongTypingException with a message naming the column and table as DBNull. Those
' columns come with IsXNull and SetXNull methods, so callers can test for an empty cell before
' reading and can store DBNull, which the typed setters cannot do. The other getters do not
' translate a failed cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexDailyTBMstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Accessor for the GLCode cell of this row, located through the typed table's
            ''' GLCodeColumn. The getter casts the boxed value to String and has no Try block, so a
            ''' failed cast reaches the caller as the original exception, not as a
            ''' StrongTypingException that names the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' The cell is read fresh from the row on every call, so a value assigned
                    ' through the setter, or changed by any other code that writes this row, shows
                    ' on the next read.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn),String)
                End Get
                Set
                    ' Writing through the DataRow indexer lets the table convert the value to the
                    ' column's type and check its constraints, raise its column-change events and
                    ' move an Unchanged row to Modified. If the column cannot store the value, the
                    ' indexer throws rather than storing it.
                    Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qFundCode, built the same way as GLCode: a direct cast on read
            ''' and a plain indexer assignment on write. It does not translate DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qCurrencyCode. Like the accessors above it, the getter does not
            ''' wrap a cast failure in a StrongTypingException, so the exception does not name this
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortGL is also a property of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow below.
            ''' Each reads the ShortGLColumn of its own table, so the two values are independent and
            ''' writing one never changes the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for DebitAmt. CType converts the boxed cell to Decimal on each
            ''' read. For example, after DebitAmt = 150.25D, the getter returns 150.25 until
            ''' something else writes the cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for CreditAmt, with the same shape as DebitAmt. The row does no
            ''' arithmetic between the two amounts, and SumDRCR below is its own stored column
            ''' rather than a value computed from them here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the amount accessors above, this getter allows for a DBNull cell. Call
            ''' IsSumDRCRNull first, because reading an empty SumDRCR throws StrongTypingException
            ''' and does not return zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SumDRCR() As Decimal
                Get
                    ' Only the cast sits inside the Try. Any InvalidCastException it raises is
                    ' taken to mean that the cell held DBNull.
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The caught exception is passed as the inner exception. If a non-null
                        ' value of an unexpected type failed the cast, its real cause can still be
                        ' found, even though the message says DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SumDRCR' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter's parameter is a Decimal, so it can only store a number. Clearing
                    ' the cell back to DBNull goes through SetSumDRCRNull.
                    Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' First of three parallel ID and description column pairs (qRptGrpID with RptGrpDesc,
            ''' then qRptGrp1ID and qRptGrp2ID with theirs). Each cell is read and written on its
            ''' own, and the row never checks that an ID agrees with its description.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrpID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Description partner of qRptGrpID. It uses the same unguarded String cast, so it has
            ''' no DBNull translation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrpDesc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrpDescColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.RptGrpDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Second ID and description pair. Its getter and setter work exactly like the first
            ''' pair, each against its own column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp1ID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp1IDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp1IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp1Desc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrp1DescColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.RptGrp1DescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Third ID and description pair, with the same direct cast and indexer write as the
            ''' two pairs above it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp2ID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp2Desc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrp2DescColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.RptGrp2DescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for TBType on this row type. The rollover row below also has a
            ''' TBType, but its getter reports DBNull as StrongTypingException, while this one lets
            ''' the cast fail as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBType() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Description. It reads the cell directly and does not translate a
            ''' failed cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Boolean accessor for ValuationGL. The getter casts the stored cell to Boolean with
            ''' no DBNull translation, and the setter stores the True or False it receives.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValuationGL() As Boolean
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn),Boolean)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short accessor for UTFlag, guarded like SumDRCR. Check IsUTFlagNull first, because
            ''' an empty flag raises StrongTypingException on read and is not returned as 0.
            ''' CashFlag further down is also a Short, but its getter is not guarded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        ' The cast to Short is the only step inside the Try, so only a conversion
                        ' failure is turned into the DBNull message.
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundCurrency, qManagerCode, FundDesc, FundName and NAV all have guarded getters, and
            ''' each has an IsXNull and SetXNull pair further down. Callers should treat these cells
            ''' as possibly empty and test them before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names both the column and the v_LorvoVexDailyTBMst table,
                        ' which tells apart an empty FundCurrency on this row from an empty cell
                        ' on the other row types.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for qManagerCode. Read it only after IsqManagerCodeNull
            ''' returns False, or be ready for StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qManagerCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for FundDesc. It is paired with IsFundDescNull and
            ''' SetFundDescNull for testing and clearing the cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundDesc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundDesc' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for FundName. As with FundDesc, an empty cell is reported as
            ''' StrongTypingException, not as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal accessor for NAV. For example, after NAV = 1000D, IsNAVNull returns
            ''' False and NAV returns 1000. After SetNAVNull, IsNAVNull returns True and reading NAV
            ''' throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short accessor for CashFlag. Unlike UTFlag it has no Try, so a failed cast is not
            ''' turned into a StrongTypingException that names this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashFlag() As Short
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull with a DataColumn reports whether the cell holds DBNull. This is the
            ''' check to make before the SumDRCR getter, so its exception never fires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSumDRCRNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSumDRCRNull()
                ' Convert.DBNull is the same object as DBNull.Value. Storing it follows the normal
                ' indexer path, so change events fire and the row state updates, and afterwards
                ' IsSumDRCRNull returns True.
                Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test for an empty UTFlag cell. It returns True after SetUTFlagNull or when the
            ''' loaded cell was DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUTFlagNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUTFlagNull()
                ' Clears UTFlag to DBNull. This is the only way to do so, because the UTFlag
                ' setter accepts only a Short.
                Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                ' Null test for FundCurrency, to use before the guarded getter.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                ' Stores DBNull in FundCurrency, after which the FundCurrency getter throws
                ' StrongTypingException until a string is assigned again.
                Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqManagerCodeNull() As Boolean
                ' Null test for qManagerCode, using the same DataRow.IsNull check as the other
                ' helpers.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqManagerCodeNull()
                ' Clears qManagerCode to DBNull through the indexer, so it marks the row changed
                ' like any other write.
                Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundDescNull() As Boolean
                ' Null test for FundDesc.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundDescColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundDescNull()
                ' Clears FundDesc to DBNull.
                Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                ' Null test for FundName.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                ' Clears FundName to DBNull. A later FundName = "x" makes IsFundNameNull return
                ' False again.
                Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNAVNull() As Boolean
                ' Null test for NAV. It is the partner of the guarded NAV getter.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.NAVColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNAVNull()
                ' Clears NAV to DBNull. Because the NAV setter takes a Decimal, assigning 0 is not
                ' the same as clearing the cell.
                Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the table that owns this row. The constructor fills it once, so
            ''' ShortGL reaches ShortGLColumn without casting Me.Table on every access.
            ''' </summary>
            Private tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            
            ''' <summary>
            ''' A DataRowBuilder is supplied by DataTable when it creates a row, so instances come
            ''' from the table's row-creation path rather than from direct construction. Friend
            ''' scope keeps this constructor inside the assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires the row's table to be a
                ' pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable. Any other table type makes
                ' CType throw InvalidCastException here, before the row can be used.
                Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL = CType(Me.Table,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
            End Sub
            
            ''' <summary>
            ''' ShortGL is the only column accessor on this row type. Its getter is unguarded, so a
            ''' failed cast surfaces as the original exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn),String)
                End Get
                Set
                    ' The write goes through the same DataRow indexer as in the other rows, with
                    ' the table's conversion, constraint checks and change events.
                    Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Built the same way as the unrealised row: the table supplies the builder, and the
            ''' typed table is cached in tablepv_LorvoVexDailyTBMstEndOfYearRollover for the
            ''' accessors below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' A builder from any other table type makes this cast throw, so a row of this type
                ' always refers to a rollover table.
                Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover = CType(Me.Table,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
            End Sub
            
            ''' <summary>
            ''' Every accessor of this row type guards its getter, so any of its cells may hold
            ''' DBNull and a read should follow the matching IsXNull test. TBDate returns a Date.
            ''' After SetTBDateNull, IsTBDateNull is True and reading TBDate throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The message names the rollover table, so a failure here is told apart
                        ' from one raised by the daily row's accessors.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TBDate' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GLCode here is a separate column from GLCode on v_LorvoVexDailyTBMstRow. Unlike that
            ''' one, an empty cell raises StrongTypingException, so a test with IsGLCodeNull comes
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for qFundCode. Its null helpers are IsqFundCodeNull and
            ''' SetqFundCodeNull further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for qCurrencyCode. IsqCurrencyCodeNull, near the end of the
            ''' class, tests it before a read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollov"& _ 
                                "er' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for TBType on the rollover row. It reads only this table's
            ''' TBTypeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TBType' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor for qRptGrpID. This row type carries the first group ID and
            ''' none of the description columns of the daily row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrpID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qRptGrpID' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Debit and credit are named DebitAmount and CreditAmount here, unlike DebitAmt and
            ''' CreditAmt on the daily row. Code that moves amounts between the two row types has to
            ''' map the names by hand, and here either may be DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollove"& _ 
                                "r' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal accessor for CreditAmount. Like DebitAmount, it throws
            ''' StrongTypingException on an empty cell and never returns zero in its place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollov"& _ 
                                "er' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Null test for TBDate, to use before reading the guarded Date getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTBDateNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTBDateNull()
                ' Clears TBDate to DBNull. The TBDate setter takes a Date and cannot represent an
                ' empty cell.
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                ' Null test for GLCode on the rollover row.
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                ' Clears GLCode to DBNull, after which the GLCode getter throws until a new string
                ' is stored.
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' Null test for qFundCode on the rollover row.
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Clears qFundCode to DBNull through the indexer, which raises the usual
                ' column-change events.
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyCodeNull() As Boolean
                ' Null test for qCurrencyCode. It returns True when the cell holds DBNull, and in
                ' that case reading qCurrencyCode would throw StrongTypingException.
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
