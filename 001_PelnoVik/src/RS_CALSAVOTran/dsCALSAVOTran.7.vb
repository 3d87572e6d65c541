' Holds the typed table class for tbl_aaDORDAVIOFundCALSAVOAll, nested inside the dsCALSAVOTran
' DataSet, so callers work with tbl_aaDORDAVIOFundCALSAVOAllRow objects instead of untyped DataRow
' values. Rows go in either as ready-made rows or through a long overload that builds a row and
' fills its columns by position. They are read back by index or by their qFundCode value. Typed
' access relies on per-column fields that InitVars binds by column name, so InitVars must run
' after the columns exist, and Clone runs it again on each copy. FindByqFundCode passes one key
' value, so it needs a single-column primary key on the table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits Global.System.Data.DataSet
        
        Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllDataTable
            Inherits Global.System.Data.TypedTableBase(Of tbl_aaDORDAVIOFundCALSAVOAllRow)
            
            ''' <summary>
            ''' Default indexer, so table(i) returns the i-th row already cast to the typed row
            ''' class. An index below zero, or at or past Rows.Count, makes the underlying row
            ''' collection throw rather than return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_aaDORDAVIOFundCALSAVOAllRow
                Get
                    ' Rows deleted but not yet accepted still hold their index here, so a loop up
                    ' to Count can reach rows whose current values can no longer be read.
                    Return CType(Me.Rows(index),tbl_aaDORDAVIOFundCALSAVOAllRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOFundCALSAVOAllRowChanging As tbl_aaDORDAVIOFundCALSAVOAllRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOFundCALSAVOAllRowChanged As tbl_aaDORDAVIOFundCALSAVOAllRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOFundCALSAVOAllRowDeleting As tbl_aaDORDAVIOFundCALSAVOAllRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOFundCALSAVOAllRowDeleted As tbl_aaDORDAVIOFundCALSAVOAllRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already created, normally with NewRow on this same table so it
            ''' has this table's columns. The collection rejects a row that belongs to another
            ''' table, and adding the same row twice also fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addtbl_aaDORDAVIOFundCALSAVOAllRow(ByVal row As tbl_aaDORDAVIOFundCALSAVOAllRow)
                ' Adding runs the table's constraints. If a primary key is set, a qFundCode that
                ' is already present raises a ConstraintException and the row is not added. On
                ' success the row's state becomes Added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, mapping each parameter to the column at
            ''' the same position, from qFundCode first to UPMultiClassType last. The numeric,
            ''' Boolean and Date parameters are value types, so this overload cannot put DBNull in
            ''' those columns. Passing Nothing gives Date.MinValue for a Date and 0 for a number. To
            ''' leave such a column null, create the row with NewRow, set its values, and add it
            ''' with the other overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addtbl_aaDORDAVIOFundCALSAVOAllRow( _
                        ByVal qFundCode As String,  _
                        ByVal FundPrefix As String,  _
                        ByVal FundPrefixMap As String,  _
                        ByVal FundName As String,  _
                        ByVal FundDesc As String,  _
                        ByVal BNDSource As Short,  _
                        ByVal EQTSource As Short,  _
                        ByVal FXSource As Short,  _
                        ByVal FundCurrency As String,  _
                        ByVal PaymentEntityLoc As String,  _
                        ByVal PaymentEntityFor As String,  _
                        ByVal ForeignLiquidityCurr As String,  _
                        ByVal qManagerCode As String,  _
                        ByVal qCPCode As String,  _
                        ByVal ADI As String,  _
                        ByVal ADINo As String,  _
                        ByVal EqtMonitorFlag As Short,  _
                        ByVal BndMonitorFlag As Short,  _
                        ByVal FundPaidUpCapital As Double,  _
                        ByVal MgsFlag As Short,  _
                        ByVal qCDSAcc As String,  _
                        ByVal FinanceYrStart As Date,  _
                        ByVal FinanceYrEnd As Date,  _
                        ByVal NomFinanceYrEnd As Date,  _
                        ByVal PlaceFlag As Short,  _
                        ByVal qCshCPGroup As String,  _
                        ByVal MaxTenor As Integer,  _
                        ByVal SMFIslamic As Short,  _
                        ByVal LimitGrp As Short,  _
                        ByVal PrintPageFlag As Short,  _
                        ByVal _7DLimit As Double,  _
                        ByVal _31DLimit As Double,  _
                        ByVal CreditLimit As Short,  _
                        ByVal qFundType As Short,  _
                        ByVal BndInLimit As Double,  _
                        ByVal Inactive As Short,  _
                        ByVal qCompanyID As String,  _
                        ByVal FundSortIndex As Integer,  _
                        ByVal SpecialValuation As Short,  _
                        ByVal ManagementFee As String,  _
                        ByVal TrusteeFee As String,  _
                        ByVal ForeignFlag As Short,  _
                        ByVal UTFlag As Short,  _
                        ByVal FG1 As String,  _
                        ByVal FG2 As String,  _
                        ByVal ContactPerson As String,  _
                        ByVal Address As String,  _
                        ByVal qCity As String,  _
                        ByVal PostCode As String,  _
                        ByVal qState As String,  _
                        ByVal qCountry As String,  _
                        ByVal Email As String,  _
                        ByVal Website As String,  _
                        ByVal Tel As String,  _
                        ByVal Fax As String,  _
                        ByVal IC As String,  _
                        ByVal KWSPCode As String,  _
                        ByVal qIndexBenchmark As String,  _
                        ByVal qIndexBenchmarkPlus As Double,  _
                        ByVal StampDutyFlag As Integer,  _
                        ByVal Islamic As Integer,  _
                        ByVal ValuationMethod As Integer,  _
                        ByVal FundCycle As Integer,  _
                        ByVal qModalCode As String,  _
                        ByVal BondProcess As Integer,  _
                        ByVal ExtBnkAcc As String,  _
                        ByVal PayMgtFeeFlag As Integer,  _
                        ByVal PayOthFeeFlag As Integer,  _
                        ByVal HiddenName1 As String,  _
                        ByVal HiddenName2 As String,  _
                        ByVal HiddenAdd1 As String,  _
                        ByVal HiddenAdd2 As String,  _
                        ByVal HiddenAdd3 As String,  _
                        ByVal UPCapSettLeg As Integer,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal ExpFlag As Boolean,  _
                        ByVal MonitorFlag As Short,  _
                        ByVal RollEOYFlag As Short,  _
                        ByVal SkipLimitCheck As Boolean,  _
                        ByVal FundCountryID As String,  _
                        ByVal MaxPriceRise As Double,  _
                        ByVal MaxPriceFall As Double,  _
                        ByVal EndInitOffPeriod As Date,  _
                        ByVal InitOffPrice As Decimal,  _
                        ByVal qStrategyCode As String,  _
                        ByVal SkipAmortAccre As Integer,  _
                        ByVal IncPurificationFlag As Boolean,  _
                        ByVal FundCategory As String,  _
                        ByVal IcssGroup As String,  _
                        ByVal Internal As String,  _
                        ByVal LipperCode As String,  _
                        ByVal Purpose As String,  _
                        ByVal ValuationFundGrp As String,  _
                        ByVal FundServiceChg As String,  _
                        ByVal ClientType As String,  _
                        ByVal ClientRegion As String,  _
                        ByVal UPMultiClassType As Short) As tbl_aaDORDAVIOFundCALSAVOAllRow
                ' NewRow returns a detached row that has this table's schema and each column's
                ' default value, so Rows and FindByqFundCode cannot see it yet.
                Dim rowtbl_aaDORDAVIOFundCALSAVOAllRow As tbl_aaDORDAVIOFundCALSAVOAllRow = CType(Me.NewRow,tbl_aaDORDAVIOFundCALSAVOAllRow)
                ' Values land purely by position. Two string arguments passed in the wrong order,
                ' for example FundPrefix and FundPrefixMap, end up in each other's columns without
                ' any error. The same applies to the Date triple FinanceYrStart, FinanceYrEnd and
                ' NomFinanceYrEnd.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FundPrefixMap, FundName, FundDesc, BNDSource, EQTSource, FXSource, FundCurrency, PaymentEntityLoc, PaymentEntityFor, ForeignLiquidityCurr, qManagerCode, qCPCode, ADI, ADINo, EqtMonitorFlag, BndMonitorFlag, FundPaidUpCapital, MgsFlag, qCDSAcc, FinanceYrStart, FinanceYrEnd, NomFinanceYrEnd, PlaceFlag, qCshCPGroup, MaxTenor, SMFIslamic, LimitGrp, PrintPageFlag, _7DLimit, _31DLimit, CreditLimit, qFundType, BndInLimit, Inactive, qCompanyID, FundSortIndex, SpecialValuation, ManagementFee, TrusteeFee, ForeignFlag, UTFlag, FG1, FG2, ContactPerson, Address, qCity, PostCode, qState, qCountry, Email, Website, Tel, Fax, IC, KWSPCode, qIndexBenchmark, qIndexBenchmarkPlus, StampDutyFlag, Islamic, ValuationMethod, FundCycle, qModalCode, BondProcess, ExtBnkAcc, PayMgtFeeFlag, PayOthFeeFlag, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3, UPCapSettLeg, KeyInDate, KeyInBy, ExpFlag, MonitorFlag, RollEOYFlag, SkipLimitCheck, FundCountryID, MaxPriceRise, MaxPriceFall, EndInitOffPeriod, InitOffPrice, qStrategyCode, SkipAmortAccre, IncPurificationFlag, FundCategory, IcssGroup, Internal, LipperCode, Purpose, ValuationFundGrp, FundServiceChg, ClientType, ClientRegion, UPMultiClassType}
                ' Setting ItemArray writes element i into column i and converts it to that
                ' column's data type. A String argument passed as Nothing is skipped, so its
                ' column keeps the default that NewRow gave it. If any element cannot be stored,
                ' the exception stops the method here and the row is never added.
                rowtbl_aaDORDAVIOFundCALSAVOAllRow.ItemArray = columnValuesArray
                ' Runs the same constraint checks as the single-row overload, so a duplicate
                ' qFundCode under the primary key throws here, after the row has been filled but
                ' before it is returned.
                Me.Rows.Add(rowtbl_aaDORDAVIOFundCALSAVOAllRow)
                ' The returned row is the one now held in Rows, so edits made through it change
                ' the table directly. The row stays in the Added state until AcceptChanges is
                ' called.
                Return rowtbl_aaDORDAVIOFundCALSAVOAllRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its key value through the index kept for the table's primary key,
            ''' instead of scanning every row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As tbl_aaDORDAVIOFundCALSAVOAllRow
                ' Passes a one-element key array, which fits only a single-column primary key.
                ' With no primary key, Find throws MissingPrimaryKeyException. When nothing
                ' matches, Find returns Nothing and CType passes it through, so callers must test
                ' the result. String matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),tbl_aaDORDAVIOFundCALSAVOAllRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure (columns, constraints and key) into a new table of this
            ''' same class. Rows are not copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the new object through CreateInstance, which is why the
                ' result can be cast back to this class.
                Dim cln As tbl_aaDORDAVIOFundCALSAVOAllDataTable = CType(MyBase.Clone,tbl_aaDORDAVIOFundCALSAVOAllDataTable)
                ' Rebinds the copy's per-column fields by name to the columns the copy now holds,
                ' so typed access on the clone reads the clone's own columns and not the source
                ' table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base class calls this factory whenever it needs a new empty table of
            ''' the same kind, as in Clone and Copy. Returning this class instead of a plain
            ''' DataTable keeps those copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The new table starts empty, and the base class then copies the schema into it.
                Return New tbl_aaDORDAVIOFundCALSAVOAllDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each per-column field to the column with the matching name in Columns. Looking
            ''' up a name that is not present returns Nothing instead of throwing. A renamed or
            ''' removed column therefore leaves its field Nothing, and the failure shows up only
            ''' later when something reads through that field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' FindByqFundCode passes its argument as the only key value, which matches this
                ' column when qFundCode is the table's primary key.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundPrefix = MyBase.Columns("FundPrefix")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnFXSource = MyBase.Columns("FXSource")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
                Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
                Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnADI = MyBase.Columns("ADI")
                Me.columnADINo = MyBase.Columns("ADINo")
                Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
                Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
                Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
                Me.columnMgsFlag = MyBase.Columns("MgsFlag")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
                Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
                Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
                Me.columnMaxTenor = MyBase.Columns("MaxTenor")
                Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
                Me.columnLimitGrp = MyBase.Columns("LimitGrp")
                Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
                ' A column name that starts with a digit cannot be used as an identifier. Its
                ' field is therefore column7DLimit and the matching Add parameter is _7DLimit,
                ' while the lookup string keeps the exact column name. 31DLimit below follows the
                ' same pattern.
                Me.column7DLimit = MyBase.Columns("7DLimit")
                Me.column31DLimit = MyBase.Columns("31DLimit")
                Me.columnCreditLimit = MyBase.Columns("CreditLimit")
                Me.columnqFundType = MyBase.Columns("qFundType")
                Me.columnBndInLimit = MyBase.Columns("BndInLimit")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnManagementFee = MyBase.Columns("ManagementFee")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFG1 = MyBase.Columns("FG1")
                Me.columnFG2 = MyBase.Columns("FG2")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnqCity = MyBase.Columns("qCity")
                Me.columnPostCode = MyBase.Columns("PostCode")
                Me.columnqState = MyBase.Columns("qState")
                Me.columnqCountry = MyBase.Columns("qCountry")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnWebsite = MyBase.Columns("Website")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnFax = MyBase.Columns("Fax")
                Me.columnIC = MyBase.Columns("IC")
                Me.columnKWSPCode = MyBase.Columns("KWSPCode")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
                Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
                Me.columnIslamic = MyBase.Columns("Islamic")
                Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
                Me.columnFundCycle = MyBase.Columns("FundCycle")
                Me.columnqModalCode = MyBase.Columns("qModalCode")
                Me.columnBondProcess = MyBase.Columns("BondProcess")
                Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
                Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
                Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
                Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
                Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
                Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
                Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
                Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
                Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
                ' KeyInDate, like the other Date columns, receives Date.MinValue rather than null
                ' when the many-argument Add overload is given Nothing for it.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnExpFlag = MyBase.Columns("ExpFlag")
                Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
                Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
                Me.columnSkipLimitCheck = MyBase.Columns("SkipLimitCheck")
                Me.columnFundCountryID = MyBase.Columns("FundCountryID")
                Me.columnMaxPriceRise = MyBase.Columns("MaxPriceRise")
                Me.columnMaxPriceFall = MyBase.Columns("MaxPriceFall")
                Me.columnEndInitOffPeriod = MyBase.Columns("EndInitOffPeriod")
                Me.columnInitOffPrice = MyBase.Columns("InitOffPrice")
                Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
                Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
                Me.columnIncPurificationFlag = MyBase.Columns("IncPurificationFlag")
                Me.columnFundCategory = MyBase.Columns("FundCategory")
                Me.columnIcssGroup = MyBase.Columns("IcssGroup")
                Me.columnInternal = MyBase.Columns("Internal")
                Me.columnLipperCode = MyBase.Columns("LipperCode")
                Me.columnPurpose = MyBase.Columns("Purpose")
                Me.columnValuationFundGrp = MyBase.Columns("ValuationFundGrp")
                Me.columnFundServiceChg = MyBase.Columns("FundServiceChg")
                Me.columnClientType = MyBase.Columns("ClientType")
                Me.columnClientRegion = MyBase.Columns("ClientRegion")
                ' The bindings follow the same sequence as the Add overload's arguments. Adding a
                ' column means adding a field and a line here. If the column should be set at
                ' creation, it also needs an argument at its matching position in both the
                ' parameter list and the value array, since ItemArray assigns by position.
                Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
