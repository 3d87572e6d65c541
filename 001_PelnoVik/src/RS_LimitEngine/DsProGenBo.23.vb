' Exposes one table of a typed DataSet as a strongly typed collection of its own row class, so
' callers can work with columns and rows without string lookups or casts. Because the nested table
' inherits TypedTableBase of that row class, For Each and LINQ over the table yield typed rows
' directly. Each column property hands back the table's own DataColumn object, for use as the key
' when reading or writing a cell, testing for DBNull or building filter strings from ColumnName.
' Count and the default Item property sit on top of the inherited Rows collection. Option Strict
' Off lets Object values convert implicitly here, so a bad conversion shows up at run time, not at
' compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
        Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
        
        ''' <summary>
        ''' The two attributes make the debugger step over this getter and record which designer
        ''' tool produced the member. Every column property below works the same way: it reads a
        ''' field and returns it, so each call returns the same DataColumn instance with no search
        ''' by name. If the field has not been assigned yet, the getter returns Nothing, and passing
        ''' Nothing as the column to a DataRow indexer throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As System.Data.DataColumn
            Get
                ' The caller gets the live column, not a copy, so changing its Caption,
                ' DefaultValue or AllowDBNull through this reference changes it for every row of
                ' the table.
                Return Me.columnDuration
            End Get
        End Property
        
        ''' <summary>
        ''' Naming the column through a property moves spelling mistakes to compile time: a wrong
        ''' property name does not build, while a wrong string in row("...") only fails when that
        ''' line runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As System.Data.DataColumn
            Get
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        ''' <summary>
        ''' Before reading a cell through this column into a typed variable, test
        ''' row.IsNull(qInvTypeColumn). With Option Strict Off, assigning a DBNull cell to a typed
        ''' variable still compiles and then throws InvalidCastException at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        ''' <summary>
        ''' row(BCCColumn, DataRowVersion.Original) reads the value as it stood before pending
        ''' edits. After AcceptChanges, the current value becomes the original one, so the two reads
        ''' agree again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As System.Data.DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInDate1 are separate columns backed by separate fields. Using one where
        ''' the other was meant compiles without a warning, so pick the accessor by its exact name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy has a twin, KeyInBy1, further down. Each accessor returns only its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' qStockCode1 and qStockCode2 are two distinct columns. A filter or lookup written against
        ''' one never sees values stored in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCode1Column() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode1
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter take column names as text. Building the filter
        ''' from qEqtLinkColumn.ColumnName keeps the name in one place, so a renamed column does not
        ''' leave a stale string behind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As System.Data.DataColumn
            Get
                Return Me.columnqEqtLink
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRow indexer given a column that belongs to a different table throws
        ''' ArgumentException. Use this accessor only with rows of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        ''' <summary>
        ''' Like its neighbours, this getter does no validation. The value it returns is exactly the
        ''' field's current content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        ''' <summary>
        ''' qDerLink has a second column, qDerLink1, with its own accessor further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property
        
        ''' <summary>
        ''' For a cell that holds DBNull, the test row.IsNull(ISINCodeColumn) is true. Comparing the
        ''' value to Nothing or to an empty string is a different check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        ''' <summary>
        ''' qAssetClass and ComplianceAssetClass, just below, are two separate columns. Neither
        ''' getter reads or derives from the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As System.Data.DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' The column object also gives the ordinal: StockNameColumn.Ordinal is its zero-based
        ''' position in Columns. row(ordinal) reaches the same cell, but only while the column order
        ''' stays the same.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' The numeric suffix is part of the property name and must be kept as written.
        ''' qProductType1Column is the only accessor for this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductType1Column() As System.Data.DataColumn
            Get
                Return Me.columnqProductType1
            End Get
        End Property
        
        ''' <summary>
        ''' The DataType of the returned column decides what CLR type a cell read through it comes
        ''' back as. Sums or comparisons on IssuedSize go by that type, not by the property's name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        ''' <summary>
        ''' qKLSESector and qIntSector1, below, are separate fields. Each property maps one-to-one
        ''' to its own backing column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSector1Column() As System.Data.DataColumn
            Get
                Return Me.columnqIntSector1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' StockCurrency and qCurrencyCode, further down, are distinct columns. Reading one tells
        ''' nothing about the value held in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' In a RowFilter string built from InactiveColumn.ColumnName, the value must be written as
        ''' a literal that matches the column's DataType, or the filter expression fails to
        ''' evaluate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Changing a cell through row(LowCostMVColumn) = value puts an Unchanged row into the
        ''' Modified state, and GetChanges then includes that row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        ''' <summary>
        ''' ListedFlag, IslamicFlag and RebatableFlag are independent columns. Setting one leaves
        ''' the others as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        ''' <summary>
        ''' This is the second KeyInDate column. Its values are stored apart from KeyInDate's, and
        ''' nothing in this getter keeps the two in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDate1Column() As System.Data.DataColumn
            Get
                Return Me.columnKeyInDate1
            End Get
        End Property
        
        ''' <summary>
        ''' This is the partner of KeyInBy. Like every accessor here, it returns its own field and
        ''' nothing else.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInBy1Column() As System.Data.DataColumn
            Get
                Return Me.columnKeyInBy1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property
        
        ''' <summary>
        ''' A write through this column is checked against the column's DataType when it is stored.
        ''' A value that cannot be converted throws ArgumentException at that point, not later.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As System.Data.DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As System.Data.DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property
        
        ''' <summary>
        ''' Here the suffix tells this column apart from qDerLink. Both exist side by side in the
        ''' same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLink1Column() As System.Data.DataColumn
            Get
                Return Me.columnqDerLink1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCode2Column() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode2
            End Get
        End Property
        
        ''' <summary>
        ''' qDerType is read per row. Two rows of this table can hold different values, since no
        ''' getter here enforces any constraint between rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqDerType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView sort string is built from ColumnName too, for example
        ''' ExchangeColumn.ColumnName &amp; " ASC". The DataColumn object itself is not accepted
        ''' there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As System.Data.DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property
        
        ''' <summary>
        ''' Only the suffixed MaturityDate1 accessor appears in this class, so this is the way to
        ''' reach this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDate1Column() As System.Data.DataColumn
            Get
                Return Me.columnMaturityDate1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultiple1Column() As System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple1
            End Get
        End Property
        
        ''' <summary>
        ''' The column name begins with a lowercase i, and the property keeps it:
        ''' iContractMultipleColumn. Any rename here has to be made at every call site too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractMultipleColumn() As System.Data.DataColumn
            Get
                Return Me.columniContractMultiple
            End Get
        End Property
        
        ''' <summary>
        ''' mnSpotMthDep, mnBackMthDep and mnSpreadDep are three separate columns. A cell in one is
        ''' not computed from the others by anything here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpotMthDepColumn() As System.Data.DataColumn
            Get
                Return Me.columnmnSpotMthDep
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnBackMthDepColumn() As System.Data.DataColumn
            Get
                Return Me.columnmnBackMthDep
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpreadDepColumn() As System.Data.DataColumn
            Get
                Return Me.columnmnSpreadDep
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnClearingFeeColumn() As System.Data.DataColumn
            Get
                Return Me.columnmnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' Any limit this column holds is only stored data. Nothing in this accessor compares it
        ''' against other values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMaxContractLimitColumn() As System.Data.DataColumn
            Get
                Return Me.columniMaxContractLimit
            End Get
        End Property
        
        ''' <summary>
        ''' The underscore is part of the column's name, and the property simply adds the Column
        ''' suffix after it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_PutCallColumn() As System.Data.DataColumn
            Get
                Return Me.columnvaOptType_PutCall
            End Get
        End Property
        
        ''' <summary>
        ''' vaOptType_AE is stored in a column of its own, apart from vaOptType_PutCall.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_AEColumn() As System.Data.DataColumn
            Get
                Return Me.columnvaOptType_AE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fStrikePriceColumn() As System.Data.DataColumn
            Get
                Return Me.columnfStrikePrice
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern: one field, returned as is, with no lookup and no side effects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaLinkedAssetColumn() As System.Data.DataColumn
            Get
                Return Me.columnvaLinkedAsset
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fIntRateColumn() As System.Data.DataColumn
            Get
                Return Me.columnfIntRate
            End Get
        End Property
        
        ''' <summary>
        ''' dtLCD and dtNCD are separate columns. Reading one never touches the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLCDColumn() As System.Data.DataColumn
            Get
                Return Me.columndtLCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtNCDColumn() As System.Data.DataColumn
            Get
                Return Me.columndtNCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaFloatIndexColumn() As System.Data.DataColumn
            Get
                Return Me.columnvaFloatIndex
            End Get
        End Property
        
        ''' <summary>
        ''' The property name uses the spelling iFrecuency. Code that refers to it has to use that
        ''' exact spelling, or it will not compile.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iFrecuencyColumn() As System.Data.DataColumn
            Get
                Return Me.columniFrecuency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasisColumn() As System.Data.DataColumn
            Get
                Return Me.columnBasis
            End Get
        End Property
        
        ''' <summary>
        ''' qFloatCurrency is its own column, apart from qCurrencyCode and StockCurrency.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFloatCurrencyColumn() As System.Data.DataColumn
            Get
                Return Me.columnqFloatCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iCalcMethodColumn() As System.Data.DataColumn
            Get
                Return Me.columniCalcMethod
            End Get
        End Property
        
        ''' <summary>
        ''' qCurrencyPair cells are read through the same DataRow indexer as every other column
        ''' here, so the DBNull rules above apply to them as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        ''' <summary>
        ''' AccruedInterestSC, AccIntFx, DrAccIntFx and CrAccIntFx are four independent columns. No
        ''' getter here adds them together or keeps them consistent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestSCColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccruedInterestSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccIntFxColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccIntFx
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAccIntFxColumn() As System.Data.DataColumn
            Get
                Return Me.columnDrAccIntFx
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAccIntFxColumn() As System.Data.DataColumn
            Get
                Return Me.columnCrAccIntFx
            End Get
        End Property
        
        ''' <summary>
        ''' The property name keeps the spelling AmortAccreationSC, which differs from AmortAccreFX
        ''' just below. Type each one exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationSCColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmortAccreationSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreFXColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmortAccreFX
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAmortAccreFXColumn() As System.Data.DataColumn
            Get
                Return Me.columnDrAmortAccreFX
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAmortAccreFXColumn() As System.Data.DataColumn
            Get
                Return Me.columnCrAmortAccreFX
            End Get
        End Property
        
        ''' <summary>
        ''' ECLTest is returned the same way as all the others. Its meaning comes only from how the
        ''' values were loaded into the rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECLTestColumn() As System.Data.DataColumn
            Get
                Return Me.columnECLTest
            End Get
        End Property
        
        ''' <summary>
        ''' ValMethod and ValMethod1, further down, are two columns. Which one a caller reads
        ''' decides which stored value it gets.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As System.Data.DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        ''' <summary>
        ''' WTHTax, DrWTHTax and CrWTHTax follow the same three-column pattern as the
        ''' accrued-interest columns above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnWTHTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrWTHTaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnDrWTHTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrWTHTaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnCrWTHTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshMstAccruedValuationColumn() As System.Data.DataColumn
            Get
                Return Me.columnCshMstAccruedValuation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqFCColumn() As System.Data.DataColumn
            Get
                Return Me.columnPreAcqFC
            End Get
        End Property
        
        ''' <summary>
        ''' When building a RowFilter or Select text from a name like GLPrefix that may hold
        ''' characters special to the filter syntax, wrap the name in square brackets, for example
        ''' "[" &amp; GLPrefixColumn.ColumnName &amp; "]".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLPrefixColumn() As System.Data.DataColumn
            Get
                Return Me.columnGLPrefix
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFLinkColumn() As System.Data.DataColumn
            Get
                Return Me.columnqUTFLink
            End Get
        End Property
        
        ''' <summary>
        ''' ValMethod1 is the second valuation-method column. Its field is separate from
        ''' ValMethod's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethod1Column() As System.Data.DataColumn
            Get
                Return Me.columnValMethod1
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) keeps Count out of property grids and designers. It still works from
        ''' code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count is read from Rows on each call, so it includes rows that are marked
                ' Deleted but not yet accepted. For example, after Delete() on one of 3 rows,
                ' Count stays 3 until AcceptChanges removes it.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The default property lets callers write table(i) to get a typed row without casting it
        ''' themselves. Valid indexes run from 0 to Count - 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Get
                ' Rows(index) throws for an index outside that range: with 3 rows, index 2 returns
                ' the last row and index 3 throws. The CType cast expects every row in Rows to be
                ' of the typed row class, and a row of any other class would make it throw
                ' InvalidCastException.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers attach through AddHandler or WithEvents and receive the typed handler's
        ''' arguments. Raising an event in Visual Basic when no handler is attached does nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' This is the after-change counterpart of the Changing event above. It is declared with
        ''' the same handler type, so one method can handle both events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
