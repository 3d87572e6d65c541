' Adds, inside the DsProGenBo dataset, null helpers for the
' pvLorvoVexPositionMstHstGetDerHoldingSelect row type and a typed row class for the
' pPriceChangeCheck table. Each IsXNull function asks DataRow.IsNull about one column, reached
' through the row's typed table field. Each SetXNull sub writes Convert.DBNull into that same
' column, so a Set call followed by the matching Is call returns True. The pPriceChangeCheckRow
' constructor caches its owning table as pPriceChangeCheckDataTable, and the typed properties read
' and write through that cached table's columns. Their getters turn a failed cast of a DBNull cell
' into a StrongTypingException that names the column.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Returns True only when IDSource holds DBNull. An empty string or a zero stored there
            ''' counts as a value and gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsIDSourceNull() As Boolean
                ' IsNull reads the row's default version. On a deleted row that version is gone,
                ' so this call throws DeletedRowInaccessibleException.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IDSourceColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in IDSource. After this, IsIDSourceNull returns True until a non-null
            ''' value is written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetIDSourceNull()
                ' Convert.DBNull is the same object as DBNull.Value. The write fails with
                ' NoNullAllowedException if the column's AllowDBNull is False.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IDSourceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests qDerLink1 for DBNull, so callers can check it before casting the cell's value,
            ''' a cast that would fail on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqDerLink1Null() As Boolean
                ' Passing the DataColumn object, rather than its name, avoids a lookup by name on
                ' each call.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLink1Column)
            End Function
            
            ''' <summary>
            ''' Clears qDerLink1 to DBNull. On an Unchanged row this write moves RowState to
            ''' Modified, so a later DataAdapter update would include the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqDerLink1Null()
                ' The assignment raises the table's ColumnChanging and ColumnChanged events for
                ' qDerLink1, before and after the value is stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLink1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a row loaded with a database NULL in qStockCode2 makes this return True.
            ''' After any string is written, even one of zero length, it returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCode2Null() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode2Column)
            End Function
            
            ''' <summary>
            ''' Sets qStockCode2 to DBNull. Inside a BeginEdit block the null sits in the proposed
            ''' version until EndEdit, and CancelEdit discards it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCode2Null()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qDerType. While the row is being edited, IsNull reads the proposed
            ''' version, so the answer already reflects pending edits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqDerTypeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerTypeColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into qDerType. A later RejectChanges on the row restores the value
            ''' held at the last AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqDerTypeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns False for empty or blank text in qCPCode. Only a true DBNull, loaded from a
            ''' database NULL or set by SetqCPCodeNull, yields True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCPCodeColumn)
            End Function
            
            ''' <summary>
            ''' Marks qCPCode as null. If the column is ReadOnly, this write is rejected with
            ''' ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests Exchange for DBNull. Call it before casting the stored Exchange value, since
            ''' that cast fails on a null cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchangeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchangeColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull in Exchange, after which IsExchangeNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchangeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchangeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Any stored value in MaturityDate1, even a default such as zero or an earliest date,
            ''' makes this return False. Only DBNull gives True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDate1Null() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDate1Column)
            End Function
            
            ''' <summary>
            ''' Clears MaturityDate1 to DBNull, so the row carries no value there rather than a
            ''' placeholder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDate1Null()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDate1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: fPriceMultiple1 holding 0 returns False, and holding DBNull returns True.
            ''' Zero and absent stay distinguishable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsfPriceMultiple1Null() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultiple1Column)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in fPriceMultiple1 rather than zero, so code that checks
            ''' IsfPriceMultiple1Null can still tell a missing value from a zero value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetfPriceMultiple1Null()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultiple1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for iContractMultiple. It also works on a row not yet added to the table,
            ''' because the row keeps its own values from creation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiContractMultipleNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iContractMultipleColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into iContractMultiple. The change counts as a modification that
            ''' AcceptChanges keeps and RejectChanges undoes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiContractMultipleNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iContractMultipleColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when mnSpotMthDep holds DBNull. A stored 0 gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsmnSpotMthDepNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpotMthDepColumn)
            End Function
            
            ''' <summary>
            ''' Clears mnSpotMthDep to DBNull. Like every setter here, it goes through the row
            ''' indexer, so column constraints and change events apply.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetmnSpotMthDepNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpotMthDepColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for mnBackMthDep, reading the current value, or the proposed value during
            ''' an edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsmnBackMthDepNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnBackMthDepColumn)
            End Function
            
            ''' <summary>
            ''' Sets mnBackMthDep to DBNull. This throws NoNullAllowedException if the column
            ''' forbids nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetmnBackMthDepNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnBackMthDepColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: mnSpreadDep holding 250 returns False. After SetmnSpreadDepNull, the same
            ''' row returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsmnSpreadDepNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpreadDepColumn)
            End Function
            
            ''' <summary>
            ''' Replaces whatever mnSpreadDep held with DBNull, and the row's change tracking
            ''' records it as an edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetmnSpreadDepNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpreadDepColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests mnClearingFee for DBNull only. A stored zero fee is a value, so this returns
            ''' False for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsmnClearingFeeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnClearingFeeColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into mnClearingFee. The table's ColumnChanging handlers see DBNull as
            ''' the proposed value and can reject it by throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetmnClearingFeeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnClearingFeeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when iMaxContractLimit holds DBNull. Any number, including 0, gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiMaxContractLimitNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMaxContractLimitColumn)
            End Function
            
            ''' <summary>
            ''' Clears iMaxContractLimit to DBNull. Calling it twice is harmless; the second call
            ''' stores the same DBNull again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiMaxContractLimitNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMaxContractLimitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for vaOptType_PutCall. It looks only at this column and at no other column
            ''' of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaOptType_PutCallNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_PutCallColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in vaOptType_PutCall. IsvaOptType_PutCallNull then returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaOptType_PutCallNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_PutCallColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests vaOptType_AE for DBNull. Blank text is not null and gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaOptType_AENull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_AEColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into vaOptType_AE. The write is undone by RejectChanges or CancelEdit,
            ''' depending on whether an edit block is open.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaOptType_AENull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_AEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: fStrikePrice holding 12.5 returns False. After SetfStrikePriceNull, it
            ''' returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsfStrikePriceNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fStrikePriceColumn)
            End Function
            
            ''' <summary>
            ''' Sets fStrikePrice to DBNull instead of a numeric placeholder, so the absence can be
            ''' tested later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetfStrikePriceNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fStrikePriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for vaLinkedAsset. On a deleted row it throws, like the other tests here,
            ''' because IsNull cannot read a deleted row's default version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaLinkedAssetNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaLinkedAssetColumn)
            End Function
            
            ''' <summary>
            ''' Clears vaLinkedAsset to DBNull, moving an Unchanged row to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaLinkedAssetNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaLinkedAssetColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when fIntRate holds DBNull. A rate stored as 0 gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsfIntRateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fIntRateColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into fIntRate. If the column's AllowDBNull is False, this raises
            ''' NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetfIntRateNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fIntRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests dtLCD for DBNull. Any stored value, including an earliest-possible date, gives
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsdtLCDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtLCDColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in dtLCD, after which IsdtLCDNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetdtLCDNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtLCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for dtNCD. Inside an edit block it reports the proposed value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsdtNCDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtNCDColumn)
            End Function
            
            ''' <summary>
            ''' Clears dtNCD to DBNull, raising the table's column change events for dtNCD.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetdtNCDNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtNCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull in qCurrencyCode. An empty code string counts as a
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyCodeColumn)
            End Function
            
            ''' <summary>
            ''' Sets qCurrencyCode to DBNull. If the column is ReadOnly, a ReadOnlyException is
            ''' raised instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for vaFloatIndex, reading through the column reference held by the typed
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaFloatIndexNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaFloatIndexColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into vaFloatIndex. AcceptChanges makes it the row's original value,
            ''' and RejectChanges restores the earlier one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaFloatIndexNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaFloatIndexColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: iFrecuency holding 0 returns False, and holding DBNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiFrecuencyNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iFrecuencyColumn)
            End Function
            
            ''' <summary>
            ''' Clears iFrecuency to DBNull, recorded as a modification of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiFrecuencyNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iFrecuencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when Basis holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBasisNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Basis. The write fails if the column does not allow nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBasisNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests qFloatCurrency for DBNull. Blank text gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFloatCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' Sets qFloatCurrency to DBNull, after which IsqFloatCurrencyNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFloatCurrencyNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for iCalcMethod. A stored 0 counts as a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiCalcMethodNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into iCalcMethod, raising ColumnChanging and ColumnChanged for that
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiCalcMethodNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when qCurrencyPair holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyPairNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyPairColumn)
            End Function
            
            ''' <summary>
            ''' Clears qCurrencyPair to DBNull. Inside BeginEdit the change waits in the proposed
            ''' version until EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyPairNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyPairColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests qUTFLink for DBNull. An empty string is a value here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqUTFLinkNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qUTFLinkColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qUTFLink, and the row's change tracking records it as an edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqUTFLinkNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qUTFLinkColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for ValMethod1. It reads the default version, so it throws on a deleted
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValMethod1Null() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValMethod1Column)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into ValMethod1. IsValMethod1Null then returns True until a value is
            ''' written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValMethod1Null()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValMethod1Column) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pPriceChangeCheckRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DataRowBuilder is supplied by the owning DataTable when it creates a row, which
            ''' is why this constructor is Friend and not used to build rows by hand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table. Me.Table is only usable after
                ' this call, so it must come before the cast below.
                MyBase.New(rb)
                ' Caches the owning table as pPriceChangeCheckDataTable so each property reaches
                ' its column through a typed field. The cast throws InvalidCastException if the
                ' builder came from a table of another type.
                Me.tablepPriceChangeCheck = CType(Me.Table,pPriceChangeCheckDataTable)
            End Sub
            
            ''' <summary>
            ''' Typed access to qStockCode. Reads return the stored text and writes store the given
            ''' string. Callers that may meet a null cell should test DataRow.IsNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' The Try only translates a failed cast. Any other exception, such as reading
                    ' a deleted row, passes through unchanged.
                    Try 
                        ' CType from Object to String fails with InvalidCastException when the
                        ' cell holds DBNull, which is the case the Catch below handles.
                        Return CType(Me(Me.tablepPriceChangeCheck.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException keeps the original cast error as InnerException
                        ' and names the column and table in its message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the row indexer, so column rules such as AllowDBNull
                    ' or a string MaxLength are enforced there and raise an exception on a bad
                    ' value.
                    Me(Me.tablepPriceChangeCheck.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read and write pattern as qStockCode, applied to the qAssetClass column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Raised for a DBNull cell, so code that reads qAssetClass on rows that
                        ' may be null should check IsNull before reading.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed string access to Description. A DBNull cell makes the getter throw rather than
            ''' return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the given text. The assignment raises the table's column change
                    ' events for Description.
                    Me(Me.tablepPriceChangeCheck.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed string access to ABFCorpEvent, with the same DBNull-to-StrongTypingException
            ''' translation on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ABFCorpEvent() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ABFCorpEvent' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal access to MV_1. Example: a cell holding 1500.25 reads back as 1500.25, while
            ''' a DBNull cell makes the getter throw StrongTypingException naming MV_1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MV_1() As Decimal
                Get
                    Try 
                        ' CType from Object to Decimal uses the Visual Basic runtime conversion. A
                        ' boxed Decimal converts directly, and DBNull raises InvalidCastException.
                        Return CType(Me(Me.tablepPriceChangeCheck.MV_1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MV_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed into the cell. This property cannot store DBNull,
                    ' because a Decimal argument always carries a number.
                    Me(Me.tablepPriceChangeCheck.MV_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal access to PriceFC_1. It reads and writes like MV_1, and the getter throws
            ''' StrongTypingException on a DBNull cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceFC_1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceFC_1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceFC_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value to a row in Unchanged state moves it to Modified, so the
                    ' new price is tracked as a change.
                    Me(Me.tablepPriceChangeCheck.PriceFC_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal access to PriceSC_1, with the same null handling as the other Decimal
            ''' properties of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceSC_1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceSC_1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message names PriceSC_1 and pPriceChangeCheck, which shows which
                        ' cell was null when several Decimal properties are read in a row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceSC_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.PriceSC_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal access to UFV_1. Example: a stored 0 reads back as 0, while DBNull throws
            ''' instead of returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UFV_1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.UFV_1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UFV_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Decimal through the row indexer, so a ReadOnly column would
                    ' reject it with ReadOnlyException.
                    Me(Me.tablepPriceChangeCheck.UFV_1Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
