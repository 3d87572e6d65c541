#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Each property in this class works the same way: the getter reads the cell through a
            ''' typed column on the row's cached table and casts the Object to the property's type,
            ''' and the setter writes back through the same indexer. The two attributes change only
            ''' debugging and tooling, not the value. With Just My Code on, the debugger steps over
            ''' these accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    ' Ratio has no null test, no clear method and no catch, so a DBNull cell makes
                    ' this cast throw a bare InvalidCastException rather than a
                    ' StrongTypingException. The same holds for every value-typed accessor in this
                    ' class that lacks a Try block.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RatioColumn),Double)
                End Get
                Set
                    ' Assigning through the DataRow indexer converts the value to the column's
                    ' DataType, raises the table's ColumnChanging and ColumnChanged events, and
                    ' can change RowState.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is a Double and, like Ratio, has no null check. There is no
            ''' IsPriceCurrNull, so code that may meet an empty cell has to call Me.IsNull with
            ''' PriceCurrColumn before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    ' The default indexer reads the row's default version. On a row whose RowState
                    ' is Deleted that version is gone, so the read throws
                    ' DeletedRowInaccessibleException before any cast happens.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PriceCurrColumn),Double)
                End Get
                Set
                    ' Between BeginEdit and EndEdit this assignment changes only the proposed
                    ' version. Reads of the property during the edit already return the new value,
                    ' and CancelEdit discards it.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are separate Double columns with the same unguarded read.
            ''' Either one can fail on its own when only its cell is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' The cast uses the runtime's conversion from Object, so a boxed Double comes
                    ' back unchanged. A DBNull cell is the case that fails.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseYTMColumn),Double)
                End Get
                Set
                    ' The indexer converts value to the column's DataType before storing it. If
                    ' the column is read-only and the row is already in its table, the assignment
                    ' throws ReadOnlyException and the row is not changed.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No default is substituted for an empty cell. A caller that wants zero for DBNull has
            ''' to test Me.IsNull with ValueYTMColumn and choose the fallback itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    ' The cast does no range check, so NaN or infinity stored in the cell is
                    ' returned as it is.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest is one of six columns in this class with a guarded getter and an
            ''' Is/Set null pair. The others are AmortAccreation, qIndexBenchmark, qKLSESector,
            ''' qAssetClass and qCompanyID. Only these six can be tested for emptiness or cleared
            ''' through typed members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' Only InvalidCastException is translated. DeletedRowInaccessibleException,
                    ' raised by the indexer when the row is deleted, is not caught here and
                    ' reaches the caller unchanged.
                    Try 
                        ' A DBNull cell fails this cast with InvalidCastException. The catch turns
                        ' it into a StrongTypingException that names the column and table and
                        ' keeps the original exception as the inner one. Call
                        ' IsAccruedInterestNull first when the value may be empty.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The two literals joined by & form one message, ending "in table
                        ' 'pLorvoVexPositionMstHstSelectPerfAttrData' is DBNull." The break inside
                        ' the table name is only line wrapping, so a text search for the full
                        ' table name will not find this line. StrongTypingException derives from
                        ' DataException, so a handler for DataException catches it but not the
                        ' plain InvalidCastException thrown by unguarded getters.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectPerfAttrDa"& _ 
                                "ta' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal can never be Nothing, so this setter cannot empty the column. Use
                    ' SetAccruedInterestNull to do that.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt is a String read without a guard. The runtime conversion from DBNull to
            ''' String throws InvalidCastException rather than returning Nothing or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    ' An empty string stored in the cell is a value, not DBNull, so it comes back
                    ' as "" without error. Only a DBNull cell fails here.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAccruedIntColumn),String)
                End Get
                Set
                    ' When the column has a MaxLength, the table enforces it on this assignment
                    ' and throws ArgumentException for a longer string.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAccruedInt has the same unguarded String access as DRAccruedInt. They are separate
            ''' columns, and neither setter touches the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    ' There is no typed null test for this column. To treat an empty cell as "no
                    ' value", call Me.IsNull with CRAccruedIntColumn before this read.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortAccreation is the second guarded Decimal. Together, its getter,
            ''' IsAmortAccreationNull and SetAmortAccreationNull let a caller store, test and clear
            ''' the value without handling DBNull directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' The catch covers only this one cast. The exception names AmortAccreation, so
                    ' when several guarded columns are empty the stack trace still shows which
                    ' read failed.
                    Try 
                        ' Same rule as AccruedInterest: DBNull is reported as
                        ' StrongTypingException. Check IsAmortAccreationNull before reading.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' As with AccruedInterest, the message is one string. The break after
                        ' "PerfAttrD" is only wrapping, and the joined text names table
                        ' 'pLorvoVexPositionMstHstSelectPerfAttrData'.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pLorvoVexPositionMstHstSelectPerfAttrD"& _ 
                                "ata' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Clearing needs SetAmortAccreationNull, because a Decimal cannot carry an
                    ' empty value.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAmortAccre is an unguarded String. An empty cell throws InvalidCastException on
            ''' read, and only Me.IsNull with DRAmortAccreColumn can test for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAmortAccre behaves exactly like DRAmortAccre: a plain String read with no null
            ''' pair and no translation of the cast error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Diminution sits among guarded Decimal columns but has no guard of its own. To empty
            ''' it, a caller must assign Global.System.Convert.DBNull through the row indexer
            ''' directly, because this typed setter only accepts a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    ' Unlike AccruedInterest and AmortAccreation, Diminution has no Is/Set null
                    ' pair and no catch, so it is read as if always filled. A DBNull cell raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DiminutionColumn),Decimal)
                End Get
                Set
                    ' A Decimal cannot be Nothing, so this assignment always stores a number. Zero
                    ' is stored as zero, never as an empty cell.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRDiminution is an unguarded String. A DBNull cell throws InvalidCastException, not
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRDiminution mirrors DRDiminution. Neither can be cleared or tested through a typed
            ''' member.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is returned exactly as stored, with no trimming or formatting. An empty
            ''' cell throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Both the getter and the setter go through Short, so this property can only carry
            ''' values from -32768 to 32767.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' Unlike qKLSESector, this sector column has no null test and no catch, so a
                    ' DBNull cell surfaces as InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRank is a Double with no null pair. An empty cell makes this getter throw
            ''' InvalidCastException instead of returning zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Board is a plain String column. Reading an empty cell throws, and an empty string is
            ''' stored as a real value, distinct from DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle has no IsCloseCycleNull, so zero here is a real stored value, not a sign
            ''' of an empty cell. A DBNull cell throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are both Dates with no null pair. Code that reads both fails as soon as
            ''' either cell is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' Date is a value type, and this column has no null pair, so a DBNull cell
                    ' makes the cast throw InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LCDColumn),Date)
                End Get
                Set
                    ' The Date is stored as given, including its time part. Nothing in this setter
                    ' truncates it to a day.
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    ' Same as LCD: there is no typed way to test for or store an empty date, and a
                    ' DBNull cell throws on read.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BndCalc_c is a Double read with no guard, like Ratio. Only Me.IsNull with
            ''' BndCalc_cColumn can tell an empty cell apart before the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue are five Decimal columns
            ''' read without a guard. Unlike AccruedInterest, none of them can be tested or cleared
            ''' through a typed member, and an empty cell in any of them throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcq follows the same unguarded Decimal pattern as ExFaceValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC and PreAcqSC are separate columns. Writing one leaves the other
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TestValue is a stored Decimal like the others. This class computes nothing for it,
            ''' so it holds whatever was last assigned or loaded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is returned as stored. An empty cell throws InvalidCastException
            ''' because the String cast does not accept DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property is an Integer, so any Integer value can be stored. Nothing here limits
            ''' it to a fixed set of values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple and fRefPrice are Double columns with no null pair. Either empty cell
            ''' throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iDelta is a Short, limited to -32768 through 32767 in both directions. An empty cell
            ''' throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This row class never fills KeyInDate or KeyInBy itself. A new row holds whatever the
            ''' column's DefaultValue gives until code assigns them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull cell throws on read. Only a real Date can be stored through this
                    ' setter.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is an unguarded String. An empty cell throws on read, so check Me.IsNull
            ''' with KeyInByColumn when that can happen.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qIndexBenchmark is a String but is guarded like the Decimal columns: an empty cell
            ''' surfaces as StrongTypingException, which is a DataException, rather than as
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIndexBenchmark() As String
                Get
                    Try 
                        ' An empty cell holds DBNull, not Nothing or an empty string, so this
                        ' getter throws StrongTypingException instead of returning an empty value.
                        ' Test IsqIndexBenchmarkNull first.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The joined message reads "The value for column 'qIndexBenchmark' in
                        ' table 'pLorvoVexPositionMstHstSelectPerfAttrData' is DBNull."; the split
                        ' after "PerfAttrDa" is only wrapping. The original exception is kept as
                        ' the inner one.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIndexBenchmark' in table 'pLorvoVexPositionMstHstSelectPerfAttrDa"& _ 
                                "ta' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qKLSESector is the only Short in this class with a null pair. Zero and empty stay
            ''' distinct: a stored 0 reads as 0, while DBNull throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' A DBNull cell is reported as StrongTypingException rather than being
                        ' read as zero. Check IsqKLSESectorNull before reading.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Here the literal breaks after the table name's closing quote, so the
                        ' full table name stays whole on the first line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pLorvoVexPositionMstHstSelectPerfAttrData'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetClass is a guarded String. Its getter never returns an empty string for a
            ''' missing value; it throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' DBNull is reported as StrongTypingException. Use IsqAssetClassNull to
                        ' tell an empty cell apart from a real value.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The joined message names column 'qAssetClass' and the table. The inner
                        ' exception holds the original failed cast.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pLorvoVexPositionMstHstSelectPerfAttrData'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCompanyID is the last guarded column in this class and follows the same pattern as
            ''' qAssetClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCompanyID() As String
                Get
                    Try 
                        ' DBNull is reported as StrongTypingException. Use IsqCompanyIDNull before
                        ' reading.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names qCompanyID, so a caller can tell from the exception
                        ' text which empty cell stopped the read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCompanyID' in table 'pLorvoVexPositionMstHstSelectPerfAttrData'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For example, a row with AccruedInterest = 0D returns False here. Only a DBNull cell
            ''' returns True, so zero and empty stay distinct.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                ' Test this before reading AccruedInterest, because its getter throws on DBNull
                ' instead of returning a default such as zero.
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' If the column disallows DBNull and the row is in its table, this assignment throws
            ''' NoNullAllowedException. Otherwise the cleared value is an ordinary edit, and
            ''' RejectChanges restores the original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                ' After this, IsAccruedInterestNull returns True, and the AccruedInterest getter
                ' throws StrongTypingException until a value is assigned again.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For example, after AmortAccreation = 0D this returns False, and after
            ''' SetAmortAccreationNull it returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                ' IsNull tests only for DBNull. A stored zero is not treated as empty.
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn)
            End Function
            
            ''' <summary>
            ''' Like SetAccruedInterestNull, this writes through the indexer, so column events fire
            ''' and the change can be undone by RejectChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                ' Writes DBNull, so the AmortAccreation getter throws until a value is set again.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An empty string stored in qIndexBenchmark makes this return False. Only DBNull
            ''' counts as null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIndexBenchmarkNull() As Boolean
                ' This is the only typed way to detect an empty qIndexBenchmark, because the
                ' getter throws rather than returning a marker value.
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn)
            End Function
            
            ''' <summary>
            ''' Clearing is the only typed route to DBNull here, because assigning Nothing through
            ''' the String setter is not the same typed operation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIndexBenchmarkNull()
                ' Writes DBNull, so a later read of qIndexBenchmark throws until a new value is
                ' set.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before reading qKLSESector. It returns True only for DBNull, never for a
            ''' stored 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqKLSESectorNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn)
            End Function
            
            ''' <summary>
            ''' After this, IsqKLSESectorNull returns True until a Short is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqKLSESectorNull()
                ' Writes DBNull, so the Short getter throws StrongTypingException until a value is
                ' set again.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns False for an empty string, because an empty string is a stored value, not
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' The qAssetClass getter then throws StrongTypingException until a new value is
            ''' assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                ' Writes DBNull, so IsqAssetClassNull then returns True.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This is the only typed test for an empty qCompanyID. The getter throws rather than
            ''' returning a marker.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCompanyIDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn)
            End Function
            
            ''' <summary>
            ''' The qCompanyID getter then throws StrongTypingException until a new value is
            ''' assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCompanyIDNull()
                ' Writes DBNull, so IsqCompanyIDNull then returns True.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend, so code outside this assembly cannot construct rows directly and must get
            ''' them through the owning table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first, because Me.Table is only available once the
                ' DataRowBuilder has attached the row to its table.
                MyBase.New(rb)
                ' Caches the owning table in its typed form so every accessor can reach columns
                ' through typed column properties rather than name lookups. The cast throws
                ' InvalidCastException if the builder belongs to a table of another type, so rows
                ' of this class only come from their own typed table.
                Me.tablepLorvoVexPositionMstHstSelectBndSPMat = CType(Me.Table,pLorvoVexPositionMstHstSelectBndSPMatDataTable)
            End Sub
            
            ''' <summary>
            ''' qMasterFlag is an Integer, so zero is a stored value and cannot mark an empty cell.
            ''' The only way to detect DBNull is Me.IsNull with qMasterFlagColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' None of this class's columns have an Is/Set null pair, so a DBNull cell
                    ' makes the value-typed getters throw InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' This writes through the table field set in the constructor, so the value
                    ' goes into this row's own table and no other.
                    Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' A DBNull cell throws here. No typed null test exists for this column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is an unguarded String. A DBNull cell throws InvalidCastException, and an
            ''' empty string reads back as "".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' The String cast does not turn DBNull into Nothing. Test Me.IsNull with
                    ' qMasterIDColumn when the cell may be empty.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType is returned as stored, with no trimming. An empty cell throws on read,
            ''' as with qMasterID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate and HistoryDate are separate Date columns. Assigning one leaves the
            ''' other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' A DBNull cell throws here, as with HistoryDate.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.PurchaseDateColumn),Date)
                End Get
                Set
                    ' The Date is stored with its time part intact. Nothing here truncates it to a
                    ' day.
                    Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.PurchaseDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
