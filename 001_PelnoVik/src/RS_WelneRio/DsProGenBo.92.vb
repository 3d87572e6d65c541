Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' The returned DataColumn is live. Setting its Caption, Expression, AllowDBNull,
            ''' DefaultValue or MaxLength through it changes the column for every user of this
            ''' table, and new values are checked against rows that already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
                Get
                    ' Each call returns the same DataColumn object held in the field, and no new
                    ' column is made here. A caller can therefore read it once, keep it, and
                    ' compare it by reference with entries of Columns.
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with this column object, as row(table.qStockCodeColumn), skips the
            ''' name lookup that row("qStockCode") performs. It also keeps working if ColumnName is
            ''' later changed, because the object and not the text is the key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The value is read from the field at the time of the call. A reference taken
                    ' earlier points to the same column object for as long as that column stays in
                    ' this table's Columns.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is removed from Columns, the reference returned here still exists.
            ''' Indexing a row of this table with it then throws ArgumentException, because the
            ''' column no longer belongs to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this getter when Just My Code is
            ''' on, so stepping into a row access lands in the calling code rather than here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            ''' <summary>
            ''' The column's DataType decides how assigned values are stored. A value that cannot be
            ''' converted to that type is rejected when it is assigned to a row, and the row keeps
            ''' its old value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranYTM
                End Get
            End Property
            
            ''' <summary>
            ''' DataType can no longer be changed once the table holds data in this column; the
            ''' attempt throws ArgumentException. A type change therefore has to happen before any
            ''' rows are loaded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnName read through this property can be used to build Select filters
                    ' and DataView Sort strings, so the text stays the same as the real column
                    ' name even if that name is changed.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' In a Compute aggregate such as Sum over this column, DBNull values are skipped. For
            ''' example, three rows holding 10, DBNull and 5 sum to 15, not to an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummFV
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Expression on this column makes it a computed column. Assigning a value to
            ''' it in any row then throws ReadOnlyException, and any stored values are replaced by
            ''' the computed result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Other Expression columns that refer to this column by name are worked out again when
            ''' its value changes in a row, so a change here can alter values in other columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives this column's current position in Columns and is not fixed. If a
            ''' column before it is removed, or SetOrdinal is called, the number shifts. For
            ''' example, ordinal 5 becomes 4 when ordinal 2 is removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummCost
                End Get
            End Property
            
            ''' <summary>
            ''' The column's Table property points back to the owning table, which is how code
            ''' holding only the column can reach the rows it belongs to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(column) with this object tests for DBNull without reading the value
            ''' first. That avoids the exception a typed accessor may throw for a null field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' Reading with row(column, DataRowVersion.Original) gives the value as last accepted.
            ''' That version is the one still readable on a row in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on this column adds a UniqueConstraint to the table. It fails
            ''' at once if two existing rows already share a value here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' DataSet.Merge matches columns by ColumnName, not by this object. A column with the
            ''' same name in the incoming data lands here even when it comes from another table
            ''' instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation or ForeignKeyConstraint built on this column needs a column of the
            ''' same DataType on the other side; otherwise creating it throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on this column controls how it is written by WriteXml: as an element,
            ''' an attribute, simple content, or hidden so that it is left out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName, and bound grids usually use Caption as the header
            ''' text. Changing Caption alters the header but not the name used in filters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue is used only for rows created after it is set. Rows already in the
            ''' table keep whatever they hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength only applies to string-typed columns. Setting it to a non-negative number
            ''' on a column of another type throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted ascending on this column places rows holding DBNull before rows
            ''' with values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            ''' <summary>
            ''' String comparisons in Select filters on this column follow the table's CaseSensitive
            ''' setting. The same filter can match different rows once that setting changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            ''' <summary>
            ''' The property is declared ReadOnly, so callers cannot swap in another DataColumn
            ''' object. The column object itself can still be changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            ''' <summary>
            ''' For binding, DataMember and DisplayMember take the ColumnName string, not this
            ''' object. Renaming the column breaks bindings that use the old text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' A Select filter that names this column must quote a name containing spaces or
            ''' special characters in square brackets. The name as it stands needs no brackets.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Setting the column's ReadOnly to True blocks later assignments in every row, though
            ''' values set while a row is still detached are kept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' Two columns whose values are compared in one filter must convert to a common type.
            ''' Mixing this column with a string column in arithmetic inside an Expression converts
            ''' values as the expression engine sees fit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' Because the getter is a plain field read, calling it inside a loop over many rows
            ''' costs no more than reading a local variable kept outside the loop.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges copies rows that were added, modified or deleted, and the copy has new
            ''' DataColumn objects. This column reference does not index rows of that copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' Clone and Copy of the table likewise give new column objects. Code that moves
            ''' between tables must fetch the column from the target table again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' A change to this column's value raises the table's column-change events before the
            ''' row-change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False on this column means adding a row that leaves it null
            ''' fails when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            ''' <summary>
            ''' Compute with Max or Min on this column returns DBNull when every row is null or the
            ''' table is empty, so the caller must check the result before casting it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Contains with this column's ColumnName tells whether it is still in the
            ''' table, which guards against the ArgumentException from a removed column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            ''' <summary>
            ''' For a date-typed column, Select filters write date literals between # signs, such as
            ''' #1/31/2020#, in an invariant month-first form.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            ''' <summary>
            ''' DateTimeMode on a date-typed column decides how its values are stored with respect
            ''' to time zones. Once rows exist, only some changes of that mode are allowed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            ''' <summary>
            ''' The column's Namespace and Prefix decide how its element or attribute is qualified
            ''' in XML output, as with the XML serialization this file imports.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            ''' <summary>
            ''' Reading a column through this object on a row that is detached still works for the
            ''' Proposed and Default versions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on the column carry caller data along with the schema into
            ''' WriteXmlSchema output. The column's behaviour is not affected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find searches only the primary key columns. A search on this column needs
            ''' Select or a DataView with RowFilter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with Sort on this column and FindRows can locate all rows sharing a value
            ''' without scanning the table each time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning DBNull.Value through row(column) is how this column is cleared. Assigning
            ''' Nothing to an object-typed field stores the type's default rather than DBNull for
            ''' value types.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' The getter adds no locking, so reads of this column may run alongside writes to the
            ''' table from other threads without any guard here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            ''' <summary>
            ''' The table's Columns collection holds the same object this property returns, so
            ''' iterating Columns and checking Is against this property finds its entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            ''' <summary>
            ''' RowFilter on a DataView naming this column is evaluated again when a row's value
            ''' changes. Rows may then drop out of or enter the view.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' A Select filter comparing this column with a value of another type converts the
            ''' literal to the column's DataType first. A literal that cannot convert throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The row's RowState becomes Modified after a value in this column changes, even when
            ''' the new value equals the old one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Calling BeginEdit on a row delays constraint checks on this column until EndEdit.
            ''' CancelEdit restores the value held before BeginEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges on the table puts this column back to its Original value in each
            ''' modified row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges makes the current value of this column the Original value in each row,
            ''' so the old one can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' A row in this table can be indexed with this column only while the row belongs to
            ''' the table or has been made by its NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Expression text naming this column in a Parent or Child reference needs an existing
            ''' DataRelation. Without one, setting the expression throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Column names in Select filters are matched without regard to case when only one
            ''' column matches. A name that differs only by case from another column must match
            ''' exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Aggregates like Avg in Compute on this column also skip DBNull rows. Two rows
            ''' holding 4 and 8, plus one null row, average to 6.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' The attributes on this property only affect tooling and the debugger. They do not
            ''' change what the getter returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Binding a control to this column through a DataView shows the value converted to
            ''' text by the control, not by the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' The column's DataType decides whether Compute sums it exactly or with floating-point
            ''' rounding. Decimal keeps exact digits, while Double may show small rounding
            ''' differences.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' Changing ColumnName while rows exist keeps their values. Only filters, sorts and
            ''' bindings that use the old name text stop matching.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCProceed
                End Get
            End Property
            
            ''' <summary>
            ''' A column added after rows exist gets DefaultValue, or DBNull, in each existing row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As Global.System.Data.DataColumn
                Get
                    ' This getter is the last of the column accessors here. Like the others, it
                    ' reads the field each time and hands back the same object.
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' Count equals Rows.Count, so it includes rows marked Deleted until AcceptChanges or
            ''' RejectChanges runs. For example, load 5 rows and delete one: Count stays 5. After
            ''' AcceptChanges it drops to 4, and after RejectChanges the deleted row comes back as
            ''' Unchanged, still 5. Code that needs only live rows must check RowState or use Select
            ''' or a DataView.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This reads Rows.Count on every call and stores nothing. The value is always
                    ' current, even after rows are added or removed during a loop. A loop that
                    ' deletes rows may still need to walk backwards, because a deleted row that is
                    ' Added is removed from Rows at once.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(i) works as shorthand for table.Item(i). The
            ''' index is zero-based over Rows in collection order, not sorted or filtered order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' The row returned can be in the Deleted state, because deleted rows stay in
                    ' Rows until changes are accepted. Reading its Current values then throws
                    ' DeletedRowInaccessibleException. Check RowState, or read with
                    ' DataRowVersion.Original, before touching such a row.
                    Return CType(Me.Rows(index),pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events share one delegate type, so a single handler method can be attached
            ''' to any of them with AddHandler. Their names follow DataTable's RowChanging,
            ''' RowChanged, RowDeleting and RowDeleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A handler stays attached until RemoveHandler runs, and the event holds a reference
            ''' to the handler's target. A long-lived table keeps a subscriber alive for as long as
            ''' it is subscribed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A row whose RowState is Added is removed from Rows outright when deleted. Any other
            ''' row stays in Rows as Deleted. A Deleted handler should therefore not assume the row
            ''' is still reachable by index.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' In Visual Basic, only code inside this class can raise the event with RaiseEvent.
            ''' Handlers attached from outside run only when this table raises it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add requires a detached row. In practice this means a row made by this table's
            ''' NewRow method that has not been added yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                ' Add checks constraints before the row goes in. A null in a column that does not
                ' allow DBNull throws NoNullAllowedException. A duplicate value in a unique column
                ' or primary key throws ConstraintException. When that happens the row stays
                ' detached and the table is unchanged.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
