' Gives strongly typed access to the cells of three DataRow types nested in the DsProGenBo
' DataSet, one per table, so callers read and write columns as String, Short, Integer, Double,
' Decimal or Date instead of Object. Every accessor goes through the DataRow indexer with a
' DataColumn object held by the row's owning typed table. sp_EodPriceCheckUTFRow and
' sp_ClientViewTransRow capture that table in their constructors from Me.Table. Getters cast the
' stored object, and a DBNull cell fails that cast; some getters rethrow the failure as a
' StrongTypingException that names the column and table. Where an IsXNull/SetXNull pair exists,
' callers test it before reading the matching property.
Imports System.ServiceModel

Namespace RenvaNor
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is
            ''' on. The getter has no Try, so a DBNull in the StockName cell escapes as the bare
            ''' InvalidCastException from CType rather than a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' CType on an Object uses Visual Basic's runtime conversion: a stored String
                    ' comes back unchanged, but DBNull.Value cannot convert and throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.StockNameColumn),String)
                End Get
                Set
                    ' Writing through the indexer checks the value against the column's type and
                    ' constraints and raises the table's ColumnChanging and ColumnChanged events.
                    ' It also moves an Unchanged row to Modified so RowState-based change tracking
                    ' sees the edit. Inside BeginEdit the value stays a proposed version until
                    ' EndEdit.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as a Short, so only -32768 to 32767 can come out. An empty cell cannot read
            ''' as 0; with no Try here it throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iCalcMethod() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.iCalcMethodColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.iCalcMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Basis is a non-nullable Integer, so a missing value never reads as zero. Code that
            ''' wants to treat empty as 0 must first call the base DataRow.IsNull with this column,
            ''' or catch the InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Basis() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.BasisColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.BasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as Basis. The setter boxes the Integer, and the indexer then stores it
            ''' against the column's declared type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Frequency() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.FrequencyColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.FrequencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string "" is a real value distinct from DBNull and reads back normally.
            ''' Only DBNull makes this getter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double holds binary fractions, so a rate entered as 0.1 is stored as the nearest
            ''' double. Sums of such rates can show digits like 0.30000000000000004 where 0.1 + 0.2
            ''' was expected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fIntRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.fIntRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.fIntRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike its unguarded neighbours, this getter turns a failed cast into a
            ''' StrongTypingException. Callers should check IsPaymentFormulaNull before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentFormula() As String
                Get
                    ' The Try covers only the cast. Any InvalidCastException raised there,
                    ' whatever its cause, is reported as the column being DBNull.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PaymentFormulaColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is kept as InnerException. The message
                        ' names both the column and the table so a log line points at the exact
                        ' cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentFormula' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tGENHolding' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a String. To put DBNull into the cell,
                    ' SetPaymentFormulaNull is the provided route.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PaymentFormulaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read. DBNull surfaces as InvalidCastException from CType, not as
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded pattern as qInvType. A caller that catches StrongTypingException
            ''' around these reads will not catch a DBNull failure here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ValMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded like PaymentFormula, with IsDerTypeDescNull and SetDerTypeDescNull as its
            ''' null pair below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DerTypeDesc() As String
                Get
                    ' A DBNull cell fails this cast, and the Catch below converts the failure into
                    ' StrongTypingException.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.DerTypeDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message string is split with & across two source lines. The text is
                        ' continuous once joined.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DerTypeDesc' in table 'pvLorvoVexPositionMstHstSelectCurrentGENH"& _ 
                                "olding' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a String here replaces any DBNull previously stored by
                    ' SetDerTypeDescNull. IsDerTypeDescNull then returns False.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.DerTypeDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True exactly when the PaymentFormula cell holds DBNull. For example, after
            ''' SetPaymentFormulaNull this returns True, and reading PaymentFormula would then throw
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentFormulaNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PaymentFormulaColumn)
            End Function
            
            ''' <summary>
            ''' Stores Convert.DBNull (DBNull.Value) through the indexer, so it counts as an edit:
            ''' change events fire and an Unchanged row becomes Modified. If the column disallows
            ''' DBNull, DataColumn rules raise NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentFormulaNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PaymentFormulaColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading DerTypeDesc. For example, `If Not r.IsDerTypeDescNull()
            ''' AndAlso r.DerTypeDesc &lt;&gt; ""` never reaches the getter on a null cell, because
            ''' AndAlso short-circuits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDerTypeDescNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.DerTypeDescColumn)
            End Function
            
            ''' <summary>
            ''' Same as SetPaymentFormulaNull, but for the DerTypeDesc column. Reading DerTypeDesc
            ''' afterwards throws until a String is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDerTypeDescNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.DerTypeDescColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodPriceCheckUTFRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor, so every accessor
            ''' below reaches its column objects without recasting Me.Table.
            ''' </summary>
            Private tablesp_EodPriceCheckUTF As sp_EodPriceCheckUTFDataTable
            
            ''' <summary>
            ''' DataRowBuilder cannot be built by user code, so instances come only from the owning
            ''' table's row-creation path, such as NewRow or loading rows. The constructor is also
            ''' Friend.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Must run first: the base constructor binds the row to its table, and only then
                ' does Me.Table return the table that the next line casts.
                MyBase.New(rb)
                ' If the builder came from a plain DataTable rather than
                ' sp_EodPriceCheckUTFDataTable, this cast throws InvalidCastException. This row
                ' type therefore exists only inside its typed table.
                Me.tablesp_EodPriceCheckUTF = CType(Me.Table,sp_EodPriceCheckUTFDataTable)
            End Sub
            
            ''' <summary>
            ''' Unguarded read. It shares the name qStockCode with sp_ClientViewTransRow, but it
            ''' reads this table's own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablesp_EodPriceCheckUTF.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_EodPriceCheckUTF.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Short read. A DBNull cell raises StrongTypingException instead of returning
            ''' 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EQTSource() As Short
                Get
                    ' The cast narrows the stored object to Short, so an Int16 column value comes
                    ' back unchanged.
                    Try 
                        Return CType(Me(Me.tablesp_EodPriceCheckUTF.EQTSourceColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' The InvalidCastException becomes InnerException of the
                        ' StrongTypingException, so the original cast failure remains available to
                        ' the handler.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheckUTF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodPriceCheckUTF.EQTSourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Integer read. A typical use is `If Not r.IsPassFlagNull() AndAlso r.PassFlag
            ''' = 1`, where AndAlso keeps the getter from running on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    ' A stored Integer is unboxed unchanged. DBNull goes to the Catch.
                    Try 
                        Return CType(Me(Me.tablesp_EodPriceCheckUTF.PassFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckUTF' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning any Integer, 0 included, clears a previous DBNull, after which
                    ' IsPassFlagNull returns False.
                    Me(Me.tablesp_EodPriceCheckUTF.PassFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String read. Both an empty string and text read normally; only DBNull
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Message() As String
                Get
                    ' The Try covers only the cast, so exceptions from the indexer itself, such as
                    ' reading a deleted row, pass through unchanged.
                    Try 
                        Return CType(Me(Me.tablesp_EodPriceCheckUTF.MessageColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckUTF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodPriceCheckUTF.MessageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when EQTSource holds DBNull. Check it before reading the Short property, which
            ''' otherwise throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEQTSourceNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodPriceCheckUTF.EQTSourceColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull.Value through the indexer, so RowState and change events behave as for
            ''' any other edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEQTSourceNull()
                Me(Me.tablesp_EodPriceCheckUTF.EQTSourceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when PassFlag holds DBNull, which is the only case in which the PassFlag getter
            ''' throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodPriceCheckUTF.PassFlagColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsPassFlagNull returns True until an Integer is assigned to
            ''' PassFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                Me(Me.tablesp_EodPriceCheckUTF.PassFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes DBNull from an empty Message string: "" returns False here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMessageNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodPriceCheckUTF.MessageColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into Message. If the column disallows nulls, the indexer throws
            ''' NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMessageNull()
                Me(Me.tablesp_EodPriceCheckUTF.MessageColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_ClientViewTransRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DataRowBuilder is supplied only by the owning table's row-creation path, so rows of
            ''' this type cannot be created with New from outside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Binds the row to its table first, which Me.Table on the next line relies on.
                MyBase.New(rb)
                ' Fails with InvalidCastException unless the row belongs to an
                ' sp_ClientViewTransDataTable. It caches that table for every accessor that
                ' follows.
                Me.tablesp_ClientViewTrans = CType(Me.Table,sp_ClientViewTransDataTable)
            End Sub
            
            ''' <summary>
            ''' Date is a non-nullable value type, so an empty AccDate cell cannot come back as
            ''' Nothing or a default date; the unguarded cast throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read. A DBNull cell throws InvalidCastException from CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 amounts exact. 0.1D + 0.2D equals 0.3D, so summing OtherFee
            ''' over many rows gains no binary rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.OtherFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal like OtherFee. Combined with BaseCommRate, which is a Double, VB arithmetic
            ''' promotes the result to Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.BaseCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal times Double yields Double in Visual Basic. For example, 100D * 0.015 gives
            ''' the Double 1.5, so wrap it in CDec before assigning to a Decimal property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.BaseCommRateColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Decimal read. DBNull fails the cast rather than reading as 0D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Decimal pattern as CpgCommAmt, reading its own column of the cached table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' One of the guarded getters in this row. DBNull raises StrongTypingException rather
            ''' than returning 0D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CumUnits() As Decimal
                Get
                    Try 
                        ' Unboxes a stored Decimal as is. A DBNull cell is the case handled by the
                        ' Catch below.
                        Return CType(Me(Me.tablesp_ClientViewTrans.CumUnitsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message names CumUnits and sp_ClientViewTrans, and the cast error is
                        ' kept as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CumUnits' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.CumUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double, so it carries binary rounding. Comparing it for exact equality with Decimal
            ''' amounts after conversion can differ in the last digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal, so adding VAT to other Decimal properties of the row stays exact.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.VATColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.VATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read, unguarded. DBNull throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal like SCGrossProceed. Each reads its own column, and the getters compute
            ''' nothing between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Non-nullable Date, with the same DBNull behaviour as AccDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read. An empty string is returned as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReleaseControl() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.ReleaseControlColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.ReleaseControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short read with no guard. Any stored Short value in range is returned as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.ReversalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short like ReversalFlag. A DBNull cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.RecalcTranColumn),Short)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.RecalcTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount, exact in base 10 like the other Decimal properties here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.ServiceFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short read, unguarded like the other Short flags in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.SettFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.SettFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String read. DBNull becomes StrongTypingException naming PaymentRef.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentRef() As String
                Get
                    ' Only the cast is inside the Try; indexer failures such as reading a deleted
                    ' row pass through as they are.
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.PaymentRefColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentRef' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.PaymentRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read. Note the difference from PaymentRef just above, which wraps
            ''' the same failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal per-unit value. Multiplying it by a Decimal such as CumUnits stays Decimal,
            ''' whereas mixing it with TranPrice yields Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double price. Converting it with CDec before combining it with Decimal amounts keeps
            ''' the result in the Decimal domain.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cost. Read and written independently of CostSC; these accessors keep no
            ''' relation between the two.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cost read from its own column. The unguarded cast throws on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount, paired by name with the Double rate below. The two are stored
            ''' separately, and nothing here derives one from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double rate. As with BaseCommRate, arithmetic with a Decimal amount produces a
            ''' Double that needs CDec before it can go into a Decimal property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.UPFrCharRateColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.UPFrCharRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Non-nullable Date. DBNull throws InvalidCastException rather than yielding a default
            ''' date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read, with a lower-case 'f' in the name as declared on the column
            ''' property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qfundCode() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qfundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qfundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String read. DBNull raises StrongTypingException naming AgentCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentCode() As String
                Get
                    ' A stored String returns unchanged; a failed cast goes to the Catch.
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.AgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.AgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads this table's qStockCode column. The same-named property on
            ''' sp_EodPriceCheckUTFRow uses a different table, and nothing here links the two
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last accessor of the row. Unguarded String read, which throws InvalidCastException
            ''' on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qMasterIDColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
