' Defines the typed DataTable for the pvLorvoVexPositionMstHstGetDerHoldingSelect result set
' inside the DsProGenBo DataSet, giving every column a strongly typed read-only accessor. Three
' constructors cover how an instance comes to exist: the public one fixes the table name and runs
' InitClass between BeginInit and EndInit, the Friend one copies only table-level settings from an
' existing DataTable, and the protected one restores serialized state and then calls InitVars. The
' column properties do nothing but hand back private column fields, so each yields Nothing until
' its field is assigned. Inheriting TypedTableBase(Of
' pvLorvoVexPositionMstHstGetDerHoldingSelectRow) makes the table enumerable as that row type.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Builds a fresh table whose name is always the same literal, so two instances made
            ''' this way cannot share one DataSet under the same namespace: DataTableCollection
            ''' rejects the second with a DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor has to run before anything else, because every later line
                ' here adjusts the DataTable object it creates.
                MyBase.New
                ' The name is assigned before InitClass runs, so whatever InitClass does already
                ' sees the table under its final name.
                Me.TableName = "pvLorvoVexPositionMstHstGetDerHoldingSelect"
                ' BeginInit puts the table into its ISupportInitialize initialization state;
                ' InitClass runs inside that window and EndInit closes it, so the three calls must
                ' stay in this order.
                Me.BeginInit
                Me.InitClass
                ' No Try/Finally surrounds InitClass, so if it throws, EndInit is not reached and
                ' the exception leaves the constructor with the table still in its initialization
                ' state.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps the settings of an existing DataTable into a new typed instance and, being
            ''' Friend, is callable only from the same assembly. Nothing here adds columns, copies
            ''' rows or assigns the column fields; only table-level settings travel across.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The name is copied as is, so the new table answers to whatever name the source
                ' table had, not to the fixed name the public constructor uses.
                Me.TableName = table.TableName
                ' table.DataSet is dereferenced without a check, so the source table must belong
                ' to a DataSet, otherwise this line throws NullReferenceException. CaseSensitive
                ' is copied only when it differs from the DataSet's setting, so a matching value
                ' is left to be inherited rather than pinned on the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names: a source table in fr-FR under a
                ' DataSet in en-US copies fr-FR, while both in en-US copy nothing and the new
                ' table keeps its own default.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: a namespace equal to the DataSet's is not
                ' copied, so the new table takes whatever namespace applies to it by default.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet's values.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sizes the initial row storage; copying a value of 50
                ' reserves room for 50 rows and adds no data.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization entry point, called by the runtime's serialization machinery when a
            ''' serialized table is read back; being Protected, it is reachable only from this
            ''' class, derived classes and that machinery.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor rebuilds the table's schema and rows from info before
                ' anything else in this body runs.
                MyBase.New(info, context)
                ' InitVars is called here instead of InitClass, and only after the base has
                ' restored the columns from the stream, so it works against the restored schema
                ' rather than an empty table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every Column property hands back the stored DataColumn reference, not a copy, so a
            ''' Caption or AllowDBNull change made through it is seen by every later caller of the
            ''' same property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' If columnqMasterFlag has not been assigned, this returns Nothing, and
                    ' passing that to a row indexer throws instead of reading a value.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing with row(HistoryDateColumn) uses the column object directly and skips the
            ''' name lookup that row("HistoryDate") performs; a renamed property also breaks the
            ''' build instead of failing at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' A cell holding DBNull.Value throws InvalidCastException on a direct cast to
                    ' Date, so callers test row.IsNull(HistoryDateColumn) before converting.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' There is only a getter, so outside code can adjust the returned column but can never
            ''' rebind qMasterIDColumn to a different DataColumn.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' DataView.Sort and DataTable.Select take names, not column objects; building
                    ' them from qMasterIDColumn.ColumnName, as in ColumnName & " ASC", keeps them
                    ' in step with the column.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' qProductTypeColumn and qProductType1Column read two different fields and so return
            ''' two different DataColumn objects; a value written through one is not visible through
            ''' the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate each come from their own field; none
            ''' of these getters derives one date from another.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' For a row whose RowState is Modified, row(PurchaseDateColumn,
                    ' DataRowVersion.Original) gives the value as last accepted, while the plain
                    ' indexer gives the current edit.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    ' MarketValueDateColumn.Ordinal gives the column's position in Columns and is
                    ' -1 when the column belongs to no table, a quick way to check that the field
                    ' points at an attached column.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' Identity checks use Is, as in If col Is tbl.MaturityDateColumn, because
                    ' columns with the same name in different tables are still different objects.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode keeps the debugger from stopping inside this getter when Just My
            ''' Code is on, which applies to every accessor here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' DataTable.Compute only takes string expressions, so an aggregate over this
                    ' column is written with qFundCodeColumn.ColumnName, as in "Count(" &
                    ' qFundCodeColumn.ColumnName & ")".
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' qStockCodeColumn and qStockCode1Column are separate columns backed by
                    ' separate fields; code reading a stock value has to choose one, since neither
                    ' getter falls back to the other.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' Because the table enumerates as its typed row, For Each r In table can read
                    ' r(ParcelIDColumn) without casting each DataRow first.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' A DataColumn belongs to at most one table; adding UnitFaceValueColumn to
                    ' another table's Columns throws ArgumentException, so the schema is copied
                    ' with Clone rather than by moving columns.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' CostSCColumn and CostFCColumn are independent accessors; neither getter
                    ' converts between them or reads the other's cells.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' The getter only reads a field, so calling CostFCColumn inside a row loop
                    ' costs no more than holding the column in a local variable.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' Setting DefaultValue on DevCostFCColumn affects rows created by NewRow after
                    ' the change; rows already in the table keep their cells.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' A RowFilter built from StatusColumn.ColumnName wraps the name in brackets,
                    ' "[" & name & "]", when the name might contain spaces or characters the
                    ' filter parser treats specially.
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' BookValue and BookValue1Int are two separate columns; reading one never
                    ' returns the other's cell.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' A ColumnChanging handler can test e.Column Is BookValue1IntColumn to react
                    ' only to edits of this column and ignore the rest of the row.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' MarketValueSC, MarketValueFC and RefMarketValueFC each return their own
                    ' field and apply no currency logic; any conversion between them is done by
                    ' callers.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    ' Setting ReadOnly = True on LastMarketValueColumn makes later assignments to
                    ' that cell, in rows already in the table, throw ReadOnlyException.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Cells arrive as Object, so rate arithmetic needs a conversion such as
                    ' CDec(row(ExchgRateColumn)), which throws InvalidCastException when the cell
                    ' holds DBNull.Value.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' The Stock and Exchg groups each have three columns, UnrealisedGains, DRGains
                    ' and CRGains, and all six getters return different fields.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    ' DRGainsStock and CRGainsStock are stored as two columns, and no getter here
                    ' combines them, so a caller needing both reads two cells.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    ' TIncomeColumn, like every accessor here, does no computation; whatever the
                    ' cell holds is what the loaded data or a caller put there.
                    Return Me.columnTIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    ' TRealisedGain and TRealisedGainFX are distinct columns with distinct fields;
                    ' the FX suffix is only part of the second column's name.
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    ' TUnrealisedGainsStockColumn and UnrealisedGainsStockColumn return different
                    ' fields, so a write to one cell leaves the other unchanged.
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' If a caller sets Expression on the returned ValGains column, it becomes
                    ' computed and its cells can no longer be assigned directly.
                    Return Me.columnValGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    ' AllowDBNull on CheckValReturnColumn decides whether a row with a null cell
                    ' here can be added; with it False, adding such a row throws
                    ' NoNullAllowedException.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' DataTable.Select(RatioColumn.ColumnName & " > 0") returns a DataRow array,
                    ' so each element is cast back to
                    ' pvLorvoVexPositionMstHstGetDerHoldingSelectRow before typed members are
                    ' used.
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    ' Columns.IndexOf(PriceCurrColumn) finds the position by reference and returns
                    ' -1 when the column is not in this table's Columns.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' PurchaseYTM and ValueYTM are separate columns, each read through its own
                    ' getter; neither value is derived from the other here.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    ' AccruedInterest, DRAccruedInt and CRAccruedInt are three independent
                    ' columns; GetChanges on the table returns only rows where any column changed,
                    ' not just these.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' The AmortAccreation spelling is the column field's own, and the property
                    ' name follows it exactly, so searches for the column must use that spelling.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' After AcceptChanges, row(DiminutionColumn, DataRowVersion.Original) equals
                    ' the current value, because the current values become the new originals.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Columns.Remove(qBankAccNoColumn) would leave the field still pointing at the
                    ' removed column, so a later row(qBankAccNoColumn) throws ArgumentException.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    ' qIntSectorColumn and qIntSector1Column are two separate columns; grouping by
                    ' sector has to pick one of them explicitly.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' Ranking order is not applied by the table; a DataView with Sort =
                    ' qRankColumn.ColumnName & " DESC" presents the rows in that order without
                    ' moving them.
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' DataView.ToTable(True, BoardColumn.ColumnName) yields a new table holding
                    ' each distinct Board value once, leaving this table untouched.
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' CloseCycleColumn and StockCycleColumn are unrelated fields; each getter
                    ' returns only its own column.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' LCDColumn and NCDColumn sit side by side but share nothing in these getters;
                    ' each returns only its own field.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    ' Every accessor is named after its field with Column appended, so
                    ' BndCalc_cColumn keeps the underscore exactly as the field has it.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    ' ExFaceValue, ExPreAcq, ExPreAcqSC and PreAcqSC are four separate columns;
                    ' code that adds or subtracts them works on four cells of the same row.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' DataTable does not synchronise writes, so threads that write through
                    ' TestValueColumn or any other column need their own locking.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' Visual Basic identifiers ignore case, so a new member differing from
                    ' vaHedgeTagKeyColumn only in letter case would clash at compile time.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' Like every getter here, iMultiEvtFlagColumn returns the column object, not a
                    ' cell value; values are read through a row.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    ' fPriceMultiple and fRefPrice are separate columns; this getter returns only
                    ' the fRefPrice field and does no arithmetic with the other.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    ' Callers compare columns by reference, so a local variable holding
                    ' iDeltaColumn stays valid as long as the field is not reassigned.
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    ' ValFlag is read like any other cell; testing row.IsNull(ValFlagColumn) first
                    ' avoids treating DBNull.Value as a real flag value.
                    Return Me.columnValFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    ' DurationColumn and MaturityProfitColumn each expose one column of the result
                    ' set; neither getter validates or ranges the cells.
                    Return Me.columnDuration
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    ' The Column property only names a column; filtering by investment type still
                    ' goes through Select or a DataView using qInvTypeColumn.ColumnName.
                    Return Me.columnqInvType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    ' Capitalised names such as BCC are kept unchanged in both field and property,
                    ' so the property is always BCCColumn.
                    Return Me.columnBCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate and KeyInBy have twins, KeyInDate1 and KeyInBy1, which are
                    ' separate columns with separate fields.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    ' qStockCode1Column returns its own field, distinct from qStockCodeColumn,
                    ' even though both names share the same stem.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' qEqtLink, qBndLink, qCshLink and qDerLink are four independent columns; a
                    ' row can hold values in any of them, and no getter checks which one is set.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' ISINCodeColumn.ColumnName is what DataTable.Select or DataView.RowFilter
                    ' expects when looking rows up by this column.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' qAssetClass and ComplianceAssetClass are two separate columns; a caller
                    ' classifying a holding reads whichever of the two it needs.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' A ColumnChanging handler can compare e.Column with StockNameColumn or
                    ' DescriptionColumn to validate text edits before they are committed.
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    ' Writing through qProductType1Column never touches the cell read by
                    ' qProductTypeColumn in the same row.
                    Return Me.columnqProductType1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' IssuedSizeColumn, like every accessor here, is shared by all rows; changing
                    ' its settings changes them for the whole table at once.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' qKLSESector, qIntSector and qIntSector1 are three different columns; each
                    ' getter returns only its own field.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' qAssetAccTypeColumn returns the column object; the value for a given row is
                    ' row(qAssetAccTypeColumn).
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' StockCurrency and qCountryID are separate cells, and no getter cross-checks
                    ' one against the other.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' Inactive rows are not hidden by the table; excluding them takes a filter
                    ' built from InactiveColumn.ColumnName.
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    ' LowCostMVColumn exposes one more value column; as everywhere here,
                    ' DBNull.Value must be checked before converting its cell.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    ' ListedFlag and IslamicFlag are independent columns; setting one never
                    ' changes the other.
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    ' KeyInDate1Column and KeyInBy1Column return fields separate from those of
                    ' KeyInDateColumn and KeyInByColumn, so edits to one pair leave the other pair
                    ' unchanged.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
