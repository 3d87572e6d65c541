' Defines part of a typed ADO.NET table of position history rows, nested inside the DsProGenBo
' DataSet, giving strongly typed access to its columns and rows. Each column property hands back a
' DataColumn object held in a private field of the instance it is called on, so callers can index
' rows or build expressions without repeating string names. Rows come in through either
' AddLorvoVexPositionMstHstRow overload and are fetched by the three-part key qMasterFlag,
' HistoryDate and qMasterID. Clone and CreateInstance work together so that copies come back as
' this derived type, and Clone calls InitVars on each copy before handing it out.
Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Returns the stored column object rather than looking the column up by name, so the
            ''' reference keeps working even if the column's name changes; it is the column that
            ''' receives the CrAmortAccreFX element of the value array in the field-list overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Diminution sits in the value array right after CrAmortAccreFX and ahead of its DR
            ''' and CR companions, and the field-list overload takes it as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' DRDiminution and CRDiminution are both passed to the field-list overload as String,
            ''' unlike the Decimal Diminution beside them, so a caller cannot hand a number to
            ''' either one without converting it first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' The field-list overload takes ECLTest as an Integer, so when a row is built through
            ''' that overload this column always receives a number and never DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' WTHTax follows the same pattern as the Diminution trio in the value array: a Decimal
            ''' amount placed just before its String DrWTHTax and CrWTHTax partners.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' qIntSector is taken as a Short by the field-list overload, one of only two Short
            ''' parameters there, the other being iDelta.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LCD and NCD are Date parameters in the field-list overload; a caller who passes
            ''' Nothing for either gets the default Date value stored, not DBNull, because Date is a
            ''' value type in Visual Basic.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is a String parameter, so unlike the numeric and date columns around
            ''' it a caller may pass Nothing; ItemArray then puts the column's default value in that
            ''' slot.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides this property from designer property grids; the value is read
            ''' live from the row collection each time, so it reflects rows added or removed since
            ''' the last call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' On an empty table this returns 0, and the highest valid index for the Item
                    ' indexer is always Count minus 1.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so callers can write table(i) instead of table.Item(i) to get a
            ''' typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHstRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException for a negative index or one
                    ' equal to or above Count; for example on a table with 3 rows, table(3) fails.
                    ' The CType assumes every row in the collection is a
                    ' LorvoVexPositionMstHstRow.
                    Return CType(Me.Rows(index),LorvoVexPositionMstHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row the caller already built, usually from NewRow and then filled through its
            ''' typed properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionMstHstRow(ByVal row As LorvoVexPositionMstHstRow)
                ' Rows.Add raises ArgumentException if the row already belongs to this or another
                ' table, and ConstraintException if its key duplicates a row already present.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call from one argument per column; the parameter
            ''' order must match the column order exactly, because the values are copied by
            ''' position, not by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionMstHstRow( _
                        ByVal qMasterFlag As Integer,  _
                        ByVal HistoryDate As Date,  _
                        ByVal qMasterID As String,  _
                        ByVal qProductType As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ParcelID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal DevCostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal RefMarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal ExchgRate As Double,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal DRGainsStock As String,  _
                        ByVal CRGainsStock As String,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal DRGainsExchg As String,  _
                        ByVal CRGainsExchg As String,  _
                        ByVal TIncome As Decimal,  _
                        ByVal TRealisedGain As Decimal,  _
                        ByVal TRealisedGainFX As Decimal,  _
                        ByVal TUnrealisedGainsStock As Decimal,  _
                        ByVal TUnrealisedGainsExchg As Decimal,  _
                        ByVal ValGains As Decimal,  _
                        ByVal CheckValReturn As Double,  _
                        ByVal Ratio As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal AmortYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterestSC As Decimal,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal DRAccruedInt As String,  _
                        ByVal CRAccruedInt As String,  _
                        ByVal AccIntFx As Decimal,  _
                        ByVal DrAccIntFx As String,  _
                        ByVal CrAccIntFx As String,  _
                        ByVal AmortAccreationSC As Decimal,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal DRAmortAccre As String,  _
                        ByVal CRAmortAccre As String,  _
                        ByVal AmortAccreFX As Decimal,  _
                        ByVal DrAmortAccreFX As String,  _
                        ByVal CrAmortAccreFX As String,  _
                        ByVal Diminution As Decimal,  _
                        ByVal DRDiminution As String,  _
                        ByVal CRDiminution As String,  _
                        ByVal ECLTest As Integer,  _
                        ByVal ValMethod As String,  _
                        ByVal WTHTax As Decimal,  _
                        ByVal DrWTHTax As String,  _
                        ByVal CrWTHTax As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal qIntSector As Short,  _
                        ByVal qRank As Double,  _
                        ByVal Board As String,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal BndCalc_c As Double,  _
                        ByVal ExFaceValue As Decimal,  _
                        ByVal ExPreAcq As Decimal,  _
                        ByVal ExPreAcqSC As Decimal,  _
                        ByVal PreAcqSC As Decimal,  _
                        ByVal TestValue As Decimal,  _
                        ByVal vaHedgeTagKey As String,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal iDelta As Short,  _
                        ByVal ValFlag As Integer,  _
                        ByVal Duration As Double,  _
                        ByVal MaturityProfit As Decimal,  _
                        ByVal qInvType As String,  _
                        ByVal BCC As String,  _
                        ByVal CshMstAccruedValuation As Integer,  _
                        ByVal PreAcqFC As Decimal,  _
                        ByVal GLPrefix As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexPositionMstHstRow
                ' NewRow creates a detached row carrying this table's schema, so it can be filled
                ' before it joins the Rows collection and is checked against constraints.
                Dim rowLorvoVexPositionMstHstRow As LorvoVexPositionMstHstRow = CType(Me.NewRow,LorvoVexPositionMstHstRow)
                ' Element order fixes which column each value lands in: qMasterFlag goes to column
                ' 0, HistoryDate to column 1, qMasterID to column 2, and so on down to KeyInBy.
                ' Reordering either the parameters or this array silently moves data into the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, AmortYTM, ValueYTM, AccruedInterestSC, AccruedInterest, DRAccruedInt, CRAccruedInt, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreation, DRAmortAccre, CRAmortAccre, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, Diminution, DRDiminution, CRDiminution, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode, KeyInDate, KeyInBy}
                ' ItemArray copies every element into the matching column in one step; a value
                ' that cannot be converted to its column's type raises an exception here, before
                ' anything is added to the table.
                rowLorvoVexPositionMstHstRow.ItemArray = columnValuesArray
                ' Attaching runs the table's constraints, so a second call with the same
                ' qMasterFlag, HistoryDate and qMasterID fails here with ConstraintException and
                ' the table keeps only the first row.
                Me.Rows.Add(rowLorvoVexPositionMstHstRow)
                ' Returns the attached row so the caller can keep working with it without
                ' searching for it.
                Return rowLorvoVexPositionMstHstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its three-part key; the values must be in the same order as the
            ''' table's primary key columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexPositionMstHstRow
                ' Rows.Find returns Nothing when no row matches, and CType passes Nothing through,
                ' so callers must check the result. For example, with a HistoryDate value d,
                ' Find(1, d, "A") only matches a row whose three key columns equal 1, d and "A".
                ' Find throws MissingPrimaryKeyException if the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema but not the rows, and returns the copy typed as a plain DataTable
            ''' as the base signature requires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the new table through CreateInstance, so the result really
                ' is a LorvoVexPositionMstHstDataTable and this CType succeeds.
                Dim cln As LorvoVexPositionMstHstDataTable = CType(MyBase.Clone,LorvoVexPositionMstHstDataTable)
                ' InitVars runs on the copy so it does not share this instance's column fields,
                ' which the column properties read.
                cln.InitVars
                ' Hands back a table with the same columns and key but no rows.
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh table of the same type, for example in
            ''' Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns an empty instance; without this override, copies would come back as a
                ' plain DataTable and the CType in Clone would fail.
                Return New LorvoVexPositionMstHstDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
