' Gives read-only access to the column objects of one typed DataTable nested inside a typed
' DataSet, plus a row count and a typed row indexer. Each column property returns the DataColumn
' held in a matching private field, so callers can read and write row values by column object
' instead of by column name. Count and Item both go straight to the table's Rows collection, so
' they see the same rows in the same order. Option Strict Off allows implicit narrowing
' conversions and late binding in this file, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' The getter returns the stored DataColumn reference itself, not a copy, so changing a
            ''' property on it such as Caption or AllowDBNull changes the table's schema for every
            ''' caller holding the same table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' If the field has not been assigned yet this returns Nothing, and indexing a
                    ' row with a Nothing column fails, so read it only after the table's columns
                    ' are set up.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with this column object instead of the string name skips the name
            ''' lookup and keeps working if the column is later renamed through its ColumnName
            ''' property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' The DR and CR amortisation columns are two separate fields, so
                    ' DRAmortAccreColumn and CRAmortAccreColumn always return different objects
                    ' and a value written through one never appears under the other.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over this getter when only user
            ''' code is being debugged, so a breakpoint is needed here to stop inside it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn belongs to exactly one table instance. Using this object to index a row
            ''' of another instance, even one of the same typed table class, is rejected, so fetch
            ''' the column from the same table as the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' The diminution columns follow the same split as the amortisation ones: a plain
            ''' column plus separate DR and CR columns, each backed by its own field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Being ReadOnly, the property gives callers no way to replace the column; only code
            ''' inside this class can reassign the backing field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' qIntSectorColumn and qIntSector1Column return different fields. Code that should
            ''' read the second one must use the suffixed property, because the two are not aliases.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' The returned column's DataType decides what the row stores here. Under Option Strict
            ''' Off an assignment of another type compiles, and any conversion failure appears only
            ''' at run time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' BoardColumn and Board1Column are distinct columns, so the table can hold two
            ''' independent values for rows that carry both.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' Like every accessor here, this does no work besides returning the field, so calling
            ''' it repeatedly in a loop costs nothing beyond a field read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LCDColumn and NCDColumn sit side by side but are independent fields; neither getter
            ''' reads the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The name contains an underscore and is used as written; the property name and the
            ''' field name match apart from the "column" prefix.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' ExFaceValueColumn, ExPreAcqColumn and ExPreAcqSCColumn each return their own field,
            ''' and PreAcqSCColumn below is yet another separate column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRow can hold DBNull in this column if the column allows nulls, so check the
            ''' row with IsNull(PreAcqSCColumn) before converting the value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Passing the returned object to a DataView or Select expression is not needed; those
            ''' take the column name, which is available from the object's ColumnName property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' The getter returns the column for the hedge tag key; whether it is part of a primary
            ''' key or constraint is decided by the table's schema, not by this accessor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlagColumn, fPriceMultipleColumn, fRefPriceColumn and iDeltaColumn keep
            ''' their lower-case prefixes in both the property and the field name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' Returning the same reference on every call means two reads compare equal with Is,
            ''' which lets code test whether a changed column passed to a ColumnChanged handler is
            ''' this one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' Reading a flag through this column returns whatever the row holds, boxed as Object;
            ''' converting it to Boolean or a number is left to the caller.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityProfitColumn, like every column accessor in this class, exposes only the
            ''' column; values are read from rows, not from this object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' BCCColumn is a plain accessor with no computation; its value is whatever column
            ''' object the field holds.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDateColumn and KeyInByColumn are paired by name; KeyInDate1Column and
            ''' KeyInBy1Column further down are a second, separate pair.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Only a suffixed stock code column is exposed in this class; there is no
            ''' qStockCodeColumn accessor among these members.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' The four link columns for Eqt, Bnd, Csh and Der are separate fields, so a row can
            ''' carry a different value in each.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' qBndLinkColumn returns its own field and is unaffected by changes to the other link
            ''' columns' properties.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' ISINCodeColumn returns the column object; reading a row value through it yields
            ''' DBNull rather than Nothing when the cell is null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' qAssetClassColumn and ComplianceAssetClassColumn are different fields, so the two
            ''' asset class values are stored and read independently.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' StockNameColumn and DescriptionColumn are both text-named accessors but point at
            ''' different columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' qProductType1Column is the only product type accessor here; the suffix is part of
            ''' its name and does not imply an unsuffixed sibling in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    Return Me.columnqProductType1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' qIssuerCodeColumn returns the issuer code column as held in its field, with no
            ''' lookup by name at call time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' qKLSESectorColumn is separate from both qIntSectorColumn and qIntSector1Column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrencyColumn and qCountryIDColumn are independent columns; nothing in these
            ''' accessors links a currency to a country.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' InactiveColumn returns the column; whether a row counts as inactive depends only on
            ''' the value stored in that row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LowCostMVColumn, like the others, yields the same object on every call for the life
            ''' of the field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' ListedFlagColumn, IslamicFlagColumn and RebatableFlagColumn are three separate flag
            ''' columns, each with its own field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate1Column and KeyInBy1Column are distinct from KeyInDateColumn and
            ''' KeyInByColumn, so updating one pair leaves the other pair's values untouched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            ''' <summary>
            ''' RebateFeeRateColumn returns the rate column; any scaling of the stored value is up
            ''' to the code that reads it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As DataColumn
                Get
                    Return Me.columnIDSource
                End Get
            End Property
            
            ''' <summary>
            ''' qEqtLink1Column and qEqtLinkColumn are two fields, so the same link can be held
            ''' twice with different values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLink1Column() As DataColumn
                Get
                    Return Me.columnqEqtLink1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidUpCapitalColumn() As DataColumn
                Get
                    Return Me.columnPaidUpCapital
                End Get
            End Property
            
            ''' <summary>
            ''' PaidUpCapitalColumn and UnitTrustColumn are plain accessors with nothing shared
            ''' between them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitTrustColumn() As DataColumn
                Get
                    Return Me.columnUnitTrust
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockTypeColumn() As DataColumn
                Get
                    Return Me.columnqStockType
                End Get
            End Property
            
            ''' <summary>
            ''' Board1Column is the second board column and is read through its own field, separate
            ''' from BoardColumn.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Board1Column() As DataColumn
                Get
                    Return Me.columnBoard1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCallColumn() As DataColumn
                Get
                    Return Me.columnTranCall
                End Get
            End Property
            
            ''' <summary>
            ''' ExchangeColumn returns the exchange column reference with no validation of the
            ''' values rows hold in it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            ''' <summary>
            ''' OtherCode1Column and OtherCode2Column are two independent columns, exposed in
            ''' numeric order.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode1Column() As DataColumn
                Get
                    Return Me.columnOtherCode1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode2Column() As DataColumn
                Get
                    Return Me.columnOtherCode2
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As DataColumn
                Get
                    Return Me.columnForeignStock
                End Get
            End Property
            
            ''' <summary>
            ''' ExercisePriceColumn and ExerciseDateColumn are separate fields; a row may hold a
            ''' value in one and DBNull in the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As DataColumn
                Get
                    Return Me.columnExerciseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParValColumn() As DataColumn
                Get
                    Return Me.columnParVal
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate1Column carries a suffix like the other repeated columns and is used as
            ''' named.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As DataColumn
                Get
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            ''' <summary>
            ''' EqtCustAddDescColumn is the last column accessor; the members after it deal with
            ''' rows rather than columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As DataColumn
                Get
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from design-time property grids; the property stays
            ''' usable from code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                    ' For example, with 5 rows, deleting one leaves Count at 5; after
                    ' AcceptChanges it drops to 4.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, Item lets callers write table(0) instead of table.Item(0)
            ''' to get a typed row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' The index is zero-based over Rows. With Count at 3, indexes 0 to 2 are valid
                    ' and 3 or -1 throws IndexOutOfRangeException. The CType cast throws
                    ' InvalidCastException if the collection holds a row of another type, and a
                    ' row returned in Deleted state throws when its current values are read.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The event is raised for a row that is about to change. Attach handlers before the
            ''' table is filled if every loaded row must be seen, because events are not replayed
            ''' for rows already added.
            ''' </summary>
            ''' <summary>
            ''' This pairs with the Changing event above. A handler that edits the same row from
            ''' here can cause further change events for that row, so guard against re-entry.
            ''' </summary>
            ''' <summary>
            ''' This is raised for a row that is about to be deleted. Handlers can still read the
            ''' row's current values here, which is no longer possible once the row is marked
            ''' Deleted.
            ''' </summary>
        End Class
        
    End Class
    
End Namespace
