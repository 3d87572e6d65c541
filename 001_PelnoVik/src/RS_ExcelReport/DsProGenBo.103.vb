' Gives typed, per-column access to one row of the pvLorvoVexPositionTrnGetTrnMstExt table inside
' the DsProGenBo DataSet. Each property reads or writes one cell of the current row. It does this
' by indexing the DataRow with a DataColumn object taken from the row's table field
' tablepvLorvoVexPositionTrnGetTrnMstExt, so that field must refer to the table before any
' property is used. Getters convert the stored Object to the property's type with CType. Setters
' pass the value to the DataRow indexer, which converts and stores it, raises the table's
' column-change events and updates the row's state. No property depends on another, so they can be
' read or written in any order.
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Text accessor for the qProductType cell. The DebuggerNonUserCode attribute makes the
            ''' debugger step over it, and the GeneratedCode attribute tags it as produced by
            ''' System.Data.Design.TypedDataSetGenerator. Regenerating the DataSet from its schema
            ''' rewrites this member and discards hand edits, so lasting changes belong in the
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' Indexing with the DataColumn object avoids the by-name search that
                    ' Me("qProductType") would perform on every call. If the cell holds DBNull,
                    ' CType cannot turn it into a String and the read throws InvalidCastException,
                    ' so a null cell must be tested with IsNull before this getter is used.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qProductTypeColumn),String)
                End Get
                Set
                    ' The DataRow indexer converts the value to the column's DataType and raises
                    ' ColumnChanging and ColumnChanged on the table. For a row that is attached to
                    ' the table and Unchanged, it also moves RowState to Modified, so the change
                    ' shows up in GetChanges.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Free-text cell returned as String. When the cell already holds a String, CType
            ''' returns that same text without trimming, padding or reformatting it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RemarksColumn),String)
                End Get
                Set
                    ' If the column declares a MaxLength, the DataRow rejects a longer string with
                    ' an ArgumentException and the cell keeps its previous value.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' While the DataSet enforces constraints, any unique constraint on this column is
            ''' checked when the setter stores a value, and a duplicate raises ConstraintException.
            ''' The property itself checks nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read through CType(Object, String), which goes through the Visual Basic conversion
            ''' runtime. A numeric value found in the cell would come back formatted as text rather
            ''' than being rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When the column's DataType is String, getter and setter are symmetric: a value
            ''' written here reads back identical, because neither direction changes the text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each call looks up MasterBuyIDColumn through the table field instead of caching the
            ''' column. The accessor therefore always uses the column object the table currently
            ''' exposes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTranMethod is the only Short-typed property in this row. A stored Int16 is simply
            ''' unboxed. A wider stored number is converted by the runtime, and one outside -32768
            ''' to 32767, such as 40000, throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTranMethodColumn),Short)
                End Get
                Set
                    ' The Short is boxed before it reaches the indexer. If the column's DataType
                    ' differs, the DataRow converts it, so 7 is stored as 7 of the column's type.
                    ' A conversion the column cannot accept raises ArgumentException.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text cell. Neither the property nor the DataRow trims, changes case or validates the
            ''' value, so comparisons against it see exactly what was stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because the cell is held as text, leading zeros and other formatting in the value
            ''' survive a round trip through the row, which a numeric column would not keep.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate is the first of six Date properties, running through RevDate. They share
            ''' one pattern: the getter unboxes a Date, and the setter cannot write DBNull because
            ''' Date is a value type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' CType to Date accepts a string cell too and parses it with the current
                    ' culture. A DBNull cell throws InvalidCastException instead of returning a
                    ' default.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TradeDateColumn),Date)
                End Get
                Set
                    ' Passing Nothing from Visual Basic yields Date's default value, which is
                    ' stored as an ordinary date. To clear the cell, assign DBNull.Value through
                    ' the row indexer instead.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No ordering between TradeDate, ValueDate and the other date cells is enforced here
            ''' or by the indexer. Any Date value is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores the whole Date, time of day included. A caller that wants
            ''' date-only comparisons has to strip the time itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty MaturityDate cell makes this getter throw rather than return a placeholder.
            ''' Code that walks many rows should check the row's IsNull for this column first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unboxing getter as the other dates. The value is the Date the row holds, with
            ''' no adjustment for time zone or calendar.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RevDate is the last of the six Date properties and follows the same rules: a
            ''' non-null cell is required to read, and no DBNull can be written through the setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RevDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text cell read through CType. A stored String is returned as the same text, and a
            ''' DBNull cell throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text accessor. The setter stores any String the column accepts and applies no
            ''' lookup or format check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPrice is the first of six Double properties, together with fTranRefPrice,
            ''' WSPrice, WSYTM, ExchgRateSF and TranYTM. Unlike the Decimal columns, they hold
            ''' binary floating point, so a value such as 0.1 is stored approximately and equality
            ''' tests need a tolerance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' When the cell holds a boxed Double, CType just unboxes it. A boxed Decimal
                    ' would be converted numerically, so 101.25D comes back as the Double 101.25.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double cell read and written without rounding. Whatever precision the caller
            ''' supplies is kept, within the limits of Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other Double setters, passing Nothing from Visual Basic stores 0 rather
            ''' than DBNull, because Double is a value type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NaN and infinities pass through both accessors unchanged, since neither CType nor
            ''' the DataRow rejects them for a Double column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSProfit is the first Decimal property. Decimal keeps exact base-10 digits, so
            ''' adding cells holding 0.1 and 0.2 gives exactly 0.3, which the Double properties
            ''' above would not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' If the cell holds a Double, CType to Decimal rounds it to Decimal precision.
                    ' A Double beyond Decimal's range, or NaN, throws OverflowException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount accessor with the same rules as WSProfit: exact storage, a non-null
            ''' cell needed to read, and no way to write DBNull through the setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text cell. Codes are stored and compared exactly as written, with no case folding,
            ''' so differently cased values are distinct.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held as text rather than a number, so separators and leading zeros in the value
            ''' survive unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String accessor with the shared null rule: a DBNull cell throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text cell. The setter accepts any string the column allows, and uniqueness or
            ''' existence is not checked here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text cell read through CType(Object, String). The value is returned as stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exchange-rate style Double. In Visual Basic a Decimal times a Double yields a
            ''' Double, so 1.25 times a Decimal 800 gives the Double 1000. Convert with CDec first
            ''' to keep Decimal arithmetic when combining it with the amount columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double cell. As with WSYTM, the value is stored without rounding, and NaN passes
            ''' through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. The setter passes the Decimal to the indexer unchanged, so its scale
            ''' is kept: 100.00 and 100 compare equal but keep their stored digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell read by unboxing. The row does not derive it from UnitFaceValue or any
            ''' other column, so each must be set on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. The accessors perform no currency conversion and return exactly the
            ''' stored number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell, independent of CostSC. Writing one does not update the other, and
            ''' keeping them consistent is left to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. Nothing in the row adds CostSC and CostFC into this value, so it holds
            ''' only what was last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. Writing it raises the column-change events like every other setter,
            ''' which lets handlers on the table react to each assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' From here to AccFXGnL, the properties alternate between a Decimal column and a
            ''' String column whose name starts with Acc. The row links each pair only by order and
            ''' does not check that one is set when the other is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String partner of TranSCControl. A DBNull cell here throws on read independently of
            ''' whether the Decimal cell has a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCControl() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. A setter call on a detached row stores the value without changing
            ''' RowState, because only attached rows track modifications.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of SCNetProceed. It is stored and returned as exact text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCNetProceed() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCNetProceedColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. A failed conversion in the indexer leaves the previous value in place
            ''' and raises ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranProceed, with the same String null rule as the other Acc
            ''' properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccProceed() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccProceedColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. Inside BeginEdit and EndEdit, the assignment stays in the proposed
            ''' version until EndEdit commits it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranBuyCapital. Its name does not repeat the Decimal column's name,
            ''' but it keeps the Decimal-then-String order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccCapital() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccCapitalColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. Passing Nothing from Visual Basic stores 0, so a zero amount and an
            ''' unset one are only distinguishable by DBNull written through the indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranIncome. Reading requires a non-null cell, like every other
            ''' getter here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccTI() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccTIColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccTIColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. Negative values are accepted, since no range check exists in the
            ''' property or the indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranGains, stored and returned unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccGain() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccGainColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. It holds only the value assigned and is not computed from other
            ''' columns in the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranAmortAccre, with the same String conversion and null rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell with the shared exact-storage behaviour of the Decimal properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranPreAcq. The setter accepts any string the column allows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccPreAcq() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccPreAcqColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. Each assignment raises ColumnChanging before storing, so a handler
            ''' that throws there cancels the write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranExpenses, returned exactly as stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccExpenses() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccExpensesColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cell. It is the last Decimal in the alternating Decimal-and-Acc run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text partner of TranFXGnL, which closes the alternating Decimal-and-String run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccFXGnL() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccFXGnLColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Final column of the row, held as text. The getter returns whatever string the cell
            ''' stores, and the row restricts it to no fixed set of values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MarriedDealColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MarriedDealColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
