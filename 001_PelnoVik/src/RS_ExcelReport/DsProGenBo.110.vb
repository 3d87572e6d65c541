' Gives typed, per-column access to the rows of two result tables held by the DsProGenBo data set:
' rows of an end-of-day price check and rows of a client transaction view. Each property reads or
' writes the base DataRow indexer using a column object taken from the row's typed table, so the
' table reference cached when a row is built is the state every accessor shares. Getters convert
' the stored Object with CType into the property's declared type. Columns that may hold DBNull
' come with a matching IsXxxNull test and SetXxxNull writer, and their getters turn the failed
' cast into a StrongTypingException. A caller reading such a column has to test IsXxxNull first to
' avoid that exception.
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodPriceCheckUTFRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Message text of a price check row; this column can hold DBNull, so reading a null
            ''' cell raises an exception instead of returning Nothing or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Message() As String
                Get
                    ' The Try exists only to translate the cast failure below; no other exception
                    ' type is caught, so errors such as reading a deleted row pass through
                    ' unchanged.
                    Try 
                        ' The indexer returns the cell as Object; CType to String raises
                        ' InvalidCastException when that Object is DBNull, and the Catch below
                        ' depends on this.
                        Return CType(Me(Me.tablesp_EodPriceCheckUTF.MessageColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Rethrows as StrongTypingException with the column and table named in the
                        ' message, keeping the cast failure as the inner exception so its stack is
                        ' preserved.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckUTF' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the DataRow indexer, so the row's ColumnChanging and
                    ' ColumnChanged events fire and the column's type and constraint checks apply;
                    ' use SetMessageNull rather than this setter to store DBNull deliberately.
                    Me(Me.tablesp_EodPriceCheckUTF.MessageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Asks the row whether the EQTSource cell is DBNull; it reads no typed value, so it
            ''' does not go through the CType conversion a getter would perform.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEQTSourceNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodPriceCheckUTF.EQTSourceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEQTSourceNull()
                ' Stores DBNull.Value, which Convert.DBNull returns; from then on IsEQTSourceNull
                ' returns True until a real value is written to the column.
                Me(Me.tablesp_EodPriceCheckUTF.EQTSourceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' PassFlag null test; use it before any typed read of PassFlag, because a CType
            ''' conversion of a DBNull cell raises InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodPriceCheckUTF.PassFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' Clears PassFlag to DBNull through the indexer, so column change events fire just
                ' as they do for an ordinary value assignment.
                Me(Me.tablesp_EodPriceCheckUTF.PassFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: after SetMessageNull this returns True and reading Message throws
            ''' StrongTypingException; after Message = "ok" it returns False and the getter yields
            ''' "ok".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMessageNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodPriceCheckUTF.MessageColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMessageNull()
                ' The counterpart of IsMessageNull; the two use the same cached column object, so
                ' they always refer to the same cell.
                Me(Me.tablesp_EodPriceCheckUTF.MessageColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_ClientViewTransRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row, cast once in the constructor; every property and
            ''' null helper below reaches its column objects through this field, so it must be set
            ''' before any accessor runs.
            ''' </summary>
            Private tablesp_ClientViewTrans As sp_ClientViewTransDataTable
            
            ''' <summary>
            ''' Friend and built from a DataRowBuilder, so rows are created by their owning table,
            ''' for instance through its NewRow path, and not directly by outside code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to its table, which is what makes Me.Table
                ' valid on the next line.
                MyBase.New(rb)
                ' Caches the table in its typed form so accessors do not have to cast Me.Table
                ' again; the cast throws InvalidCastException if the builder belongs to a table of
                ' another type.
                Me.tablesp_ClientViewTrans = CType(Me.Table,sp_ClientViewTransDataTable)
            End Sub
            
            ''' <summary>
            ''' Accounting date; this getter has no Try block, so a DBNull cell surfaces as the raw
            ''' InvalidCastException from CType, not a StrongTypingException, and the row has no
            ''' IsAccDateNull helper.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.AccDateColumn),Date)
                End Get
                Set
                    ' The Date is boxed into the indexer; the DataColumn then stores it or rejects
                    ' it according to its own DataType.
                    Me(Me.tablesp_ClientViewTrans.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Bank account number as a String; unlike PaymentRef or AgentCode, reading a DBNull
            ''' cell here is not wrapped, so callers see the bare InvalidCastException.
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
            ''' Decimal amount; this row keeps its amount columns as Decimal and its rates and
            ''' prices as Double, and in Visual Basic mixing them yields a Double, for example
            ''' OtherFee 10.25 plus BaseCommRate 0.5 gives the Double 10.75.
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
            ''' Decimal base commission amount, read by CType from the boxed cell; this row stores
            ''' it independently of BaseCommRate and does not recompute it.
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
            ''' Double rate; when converted to Decimal for money arithmetic it can pick up binary
            ''' rounding, for example 0.1 is not exact as a Double.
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
            ''' Decimal amount read with no DBNull guard, following the same conversion path as the
            ''' other amount columns.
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
            ''' Decimal amount; setting it does not update CpgCommAmt or any other column, because
            ''' each setter writes only its own cell.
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
            ''' Nullable Decimal unit count; read it only after IsCumUnitsNull returns False,
            ''' otherwise the getter throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CumUnits() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 150.5 returns 150.5; a cell holding DBNull makes
                        ' CType throw InvalidCastException, which is rethrown below.
                        Return CType(Me(Me.tablesp_ClientViewTrans.CumUnitsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException stays available as InnerException for
                        ' anyone debugging the failed read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CumUnits' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.CumUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double reference price; like TranPrice it is read with CType to Double, so a cell
            ''' that does not convert to Double throws InvalidCastException.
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
            ''' VAT amount held as Decimal; no null helper exists for it, so the getter relies on
            ''' the cell always holding a value.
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
            ''' Gross proceeds as Decimal; nothing in this row links it to SCNetProceed, so changing
            ''' one leaves the other as it was.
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
            ''' Net proceeds as Decimal; any consistency with SCGrossProceed, VAT or the fees has to
            ''' be kept by the code that fills the row.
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
            ''' Payment date; like AccDate and ValueDate it has no DBNull handling, so a null cell
            ''' throws on read.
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
            ''' String column read without a Try block; only the columns with IsXxxNull helpers get
            ''' the StrongTypingException wrapping.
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
            ''' Short flag; if the cell holds a wider integer, CType narrows it and throws
            ''' OverflowException outside the Short range, for example a stored 40000.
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
            ''' Short flag read the same way as ReversalFlag; the setter takes a Short, so callers
            ''' passing an Integer need the value to fit that range.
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
            ''' Service fee as Decimal, with no null helper, so the getter expects a value to be
            ''' present in the cell.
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
            ''' Short settlement flag; the row attaches no meaning to particular values, it only
            ''' stores and converts them.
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
            ''' Nullable payment reference; check IsPaymentRefNull first, because reading a DBNull
            ''' cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentRef() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.PaymentRefColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The wrapping lets callers catch one exception type,
                        ' StrongTypingException, for a null read on any of the nullable columns of
                        ' this row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentRef' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.PaymentRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Voucher identifier as String, read without a DBNull guard.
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
            ''' Face value per unit as Decimal; CType converts whatever numeric value the cell
            ''' holds, so a non-numeric cell throws InvalidCastException.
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
            ''' Transaction price as Double, next to fTranRefPrice; the two are separate cells and
            ''' nothing here keeps them in step.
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
            ''' Cost as Decimal; CostFC and CostSC are separate cells that this row neither derives
            ''' from one another nor cross-checks.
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
            ''' Decimal cost with no null handling; assigning a value replaces only this cell.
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
            ''' Decimal charge amount; the row does not compute it from UPFrCharRate, it only stores
            ''' the value it is given.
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
            ''' Double charge rate; UPFrCharRate1 further down is a separate column, and setting one
            ''' leaves the other unchanged.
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
            ''' Value date read with CType to Date; a DBNull cell throws InvalidCastException
            ''' because this getter has no Try block.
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
            ''' Fund code String, kept apart from FundName, which is the nullable column further
            ''' down.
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
            ''' Nullable agent code; IsAgentCodeNull and SetAgentCodeNull below are the matching
            ''' null helpers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.AgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Rethrown with the column name in the message, so a null read can be
                        ' traced to AgentCode without inspecting the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.AgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Event transaction identifier, read as a String with no DBNull guard.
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
            ''' Stock code String; StockName is the nullable text column kept separately further
            ''' down.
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
            ''' Master identifier String; like the other identifiers here, a DBNull cell throws a
            ''' bare InvalidCastException on read.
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
            
            ''' <summary>
            ''' Parcel identifier String, written straight through the indexer with no format check
            ''' in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Settlement identifier String; the row does not relate it to SettFlag, each column is
            ''' read and written on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Event declaration identifier String, read with no DBNull guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Transaction code String; TrnDesc further down is a separate nullable column, not
            ''' derived from this code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable String; test IsOriCodeNull first, because reading a DBNull cell throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.OriCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OriCode' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.OriCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable fund name; a null cell means the getter throws rather than falling back to
            ''' qfundCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable transaction description with the same Try and rethrow pattern as the other
            ''' optional text columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnDesc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.TrnDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDesc' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.TrnDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Second Double charge rate column; it is read and written on its own, independent of
            ''' UPFrCharRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate1() As Double
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.UPFrCharRate1Column),Double)
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.UPFrCharRate1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable stock name, the last of the wrapped getters; each of them has a matching
            ''' IsXxxNull and SetXxxNull pair below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_ClientViewTrans.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_ClientViewTrans' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_ClientViewTrans.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when CumUnits holds DBNull; this is the only way to probe the column
            ''' safely, because its getter throws on null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCumUnitsNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.CumUnitsColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull to CumUnits; after this, IsCumUnitsNull returns True and reading
            ''' CumUnits throws until a number is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCumUnitsNull()
                Me(Me.tablesp_ClientViewTrans.CumUnitsColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null probe for PaymentRef that reads the cell without converting it, so testing it
            ''' never triggers the StrongTypingException path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentRefNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.PaymentRefColumn)
            End Function
            
            ''' <summary>
            ''' Clears PaymentRef; assigning Nothing to the String property is a separate path that
            ''' this row does not translate into DBNull itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentRefNull()
                Me(Me.tablesp_ClientViewTrans.PaymentRefColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null probe for AgentCode, to be checked before reading the AgentCode property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.AgentCodeColumn)
            End Function
            
            ''' <summary>
            ''' Sets AgentCode to DBNull.Value through the indexer, which raises the same column
            ''' change events as a normal assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentCodeNull()
                Me(Me.tablesp_ClientViewTrans.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null probe for OriCode, to be checked before reading the OriCode property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOriCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.OriCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears OriCode to DBNull; the next read of OriCode will throw StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOriCodeNull()
                Me(Me.tablesp_ClientViewTrans.OriCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null probe for FundName, which avoids the getter's throw on a DBNull cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.FundNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears FundName to DBNull; writing a String through the FundName property makes
            ''' IsFundNameNull return False again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablesp_ClientViewTrans.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null probe for TrnDesc, which reads the cell without converting it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrnDescNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.TrnDescColumn)
            End Function
            
            ''' <summary>
            ''' Clears TrnDesc to DBNull using the same cached column object that the TrnDesc
            ''' property uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrnDescNull()
                Me(Me.tablesp_ClientViewTrans.TrnDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null probe for StockName, to be checked before reading the StockName property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears StockName to DBNull, which completes the nullable-column pairs of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablesp_ClientViewTrans.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaServiceViewRow
            Inherits Global.System.Data.DataRow
            
        End Class
        
    End Class
    
End Namespace
