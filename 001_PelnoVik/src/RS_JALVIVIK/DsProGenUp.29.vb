' Holds the result rows of the sp_BoGenerateGAV procedure as a strongly typed DataTable: each row
' has one String fund code and 48 Decimal columns. InitClass creates the 49 columns in a fixed
' order and stores each one in a field. InitVars binds those fields again by column name, and
' Clone calls it after the base class has copied the schema. NewRow goes through
' NewRowFromBuilder, so every row the table creates is an sp_BoGenerateGAVRow, which is what lets
' the typed indexer and the add methods cast rows without checks. The long Addsp_BoGenerateGAVRow
' overload depends on its value array following the column order that InitClass sets.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BoGenerateGAVDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_BoGenerateGAVRow)
            
            ''' <summary>
            ''' Returns the column object held in the field, not a row value, so callers can use it
            ''' as a typed key into any row of this table. The field gets its value in InitClass and
            ''' again in InitVars, so after Clone it points at the clone's own CF_Total column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_TotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_Total
                End Get
            End Property
            
            ''' <summary>
            ''' UP_GAV sits at ordinal 40, just after CF_Total (39) and before CF_OthCharges1BF
            ''' (41), because InitClass adds columns in that order. Positional code such as
            ''' ItemArray depends on that order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UP_GAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUP_GAV
                End Get
            End Property
            
            ''' <summary>
            ''' CF_OthCharges1BF through CF_AUMCharges2BF are the last eight columns, ordinals 41 to
            ''' 48. Their accessors follow the same pattern: each returns the field that InitClass
            ''' or InitVars last set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_OthCharges1BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_OthCharges1BF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_OthCharges2BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_OthCharges2BF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_LicensesFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_LicensesFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_GSTRevChargeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_GSTRevChargeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_PerfFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_PerfFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_OthCharges3BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_OthCharges3BF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_AUMCharges1BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_AUMCharges1BF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CF_AUMCharges2BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCF_AUMCharges2BF
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted that have not been accepted
            ''' yet, because it forwards straight to the collection. Browsable(False) keeps it out
            ''' of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) returns a typed row directly. An index outside 0 to
            ''' Count-1 makes the underlying Rows collection throw. The CType cast cannot fail,
            ''' because NewRowFromBuilder makes every row of this table an sp_BoGenerateGAVRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoGenerateGAVRow
                Get
                    Return CType(Me.Rows(index),sp_BoGenerateGAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-change events: handlers use sp_BoGenerateGAVRowChangeEventHandler instead
            ''' of the base table's untyped DataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateGAVRowChanging As sp_BoGenerateGAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateGAVRowChanged As sp_BoGenerateGAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateGAVRowDeleting As sp_BoGenerateGAVRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoGenerateGAVRowDeleted As sp_BoGenerateGAVRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier, normally with Newsp_BoGenerateGAVRow and then filled field
            ''' by field. Rows.Add throws if the row already belongs to this table or to another
            ''' one, so adding the same row twice fails instead of creating a duplicate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BoGenerateGAVRow(ByVal row As sp_BoGenerateGAVRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, taking all 49 values in column order.
            ''' Every value is required: this overload has no way to leave a column as DBNull, so
            ''' callers who need nulls must use Newsp_BoGenerateGAVRow and the single-row overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BoGenerateGAVRow(ByVal qFundCode As String, ByVal EQT_MVFC As Decimal, ByVal EQT_ForMVFC As Decimal, ByVal BND_MVFC As Decimal, ByVal BND_ForMVFC As Decimal, ByVal CIS_MVFC As Decimal, ByVal CSH_MVFC As Decimal, ByVal DEV_MVFC As Decimal, ByVal OTH_MVFC As Decimal, ByVal TOT_MVFC As Decimal, ByVal EQT_VGains As Decimal, ByVal EQT_ForVGains As Decimal, ByVal BND_VGains As Decimal, ByVal BND_ForVGains As Decimal, ByVal LRA_VGains As Decimal, ByVal DEV_VGains As Decimal, ByVal CIS_VGains As Decimal, ByVal CSH_VGains As Decimal, ByVal CF_CashC As Decimal, ByVal CF_CashFX As Decimal, ByVal CF_TradeDebtor As Decimal, ByVal CF_TradeCreditor As Decimal, ByVal CF_MngtDebtor As Decimal, ByVal CF_MngtCreditor As Decimal, ByVal CF_DivAccrual As Decimal, ByVal CF_DivAccrualFX As Decimal, ByVal CF_DivTaxRec As Decimal, ByVal CF_OthDebtor As Decimal, ByVal CF_OthCreditor As Decimal, ByVal CF_ProTax As Decimal, ByVal CF_ProDefTax As Decimal, ByVal CF_ProDistri As Decimal, ByVal CF_MngFeeBF As Decimal, ByVal CF_MngRebateBF As Decimal, ByVal CF_TrusteeFeeBF As Decimal, ByVal CF_AuditorFeeBF As Decimal, ByVal CF_CustodianFeeBF As Decimal, ByVal CF_BrokerageFeeBF As Decimal, ByVal CF_Others As Decimal, ByVal CF_Total As Decimal, ByVal UP_GAV As Decimal, ByVal CF_OthCharges1BF As Decimal, ByVal CF_OthCharges2BF As Decimal, ByVal CF_LicensesFeeBF As Decimal, ByVal CF_GSTRevChargeBF As Decimal, ByVal CF_PerfFeeBF As Decimal, ByVal CF_OthCharges3BF As Decimal, ByVal CF_AUMCharges1BF As Decimal, ByVal CF_AUMCharges2BF As Decimal) As sp_BoGenerateGAVRow
                ' NewRow creates a detached row that already carries this table's schema. Through
                ' NewRowFromBuilder it is an sp_BoGenerateGAVRow, so the cast holds.
                Dim rowsp_BoGenerateGAVRow As sp_BoGenerateGAVRow = CType(Me.NewRow,sp_BoGenerateGAVRow)
                ' Element i of this array goes into column i, so the order here must match the
                ' order of the Columns.Add calls in InitClass. For example, UP_GAV is element 40
                ' and lands in the 41st column added, columnUP_GAV. All 48 numeric values share
                ' the Decimal type, so a swapped pair would be stored in the wrong columns with no
                ' error.
                Dim columnValuesArray() As Object = New Object() {qFundCode, EQT_MVFC, EQT_ForMVFC, BND_MVFC, BND_ForMVFC, CIS_MVFC, CSH_MVFC, DEV_MVFC, OTH_MVFC, TOT_MVFC, EQT_VGains, EQT_ForVGains, BND_VGains, BND_ForVGains, LRA_VGains, DEV_VGains, CIS_VGains, CSH_VGains, CF_CashC, CF_CashFX, CF_TradeDebtor, CF_TradeCreditor, CF_MngtDebtor, CF_MngtCreditor, CF_DivAccrual, CF_DivAccrualFX, CF_DivTaxRec, CF_OthDebtor, CF_OthCreditor, CF_ProTax, CF_ProDefTax, CF_ProDistri, CF_MngFeeBF, CF_MngRebateBF, CF_TrusteeFeeBF, CF_AuditorFeeBF, CF_CustodianFeeBF, CF_BrokerageFeeBF, CF_Others, CF_Total, UP_GAV, CF_OthCharges1BF, CF_OthCharges2BF, CF_LicensesFeeBF, CF_GSTRevChargeBF, CF_PerfFeeBF, CF_OthCharges3BF, CF_AUMCharges1BF, CF_AUMCharges2BF}
                ' Assigning ItemArray sets every column in one step, and each value is checked
                ' against its column's type and constraints. For example, a fund code longer than
                ' 15 characters is rejected because of the MaxLength set in InitClass.
                rowsp_BoGenerateGAVRow.ItemArray = columnValuesArray
                ' The row is added only after all its values are set, so constraint checks run
                ' against the complete row. The row then has the Added state.
                Me.Rows.Add(rowsp_BoGenerateGAVRow)
                ' The same row object now in Rows is returned, so the caller can keep changing it
                ' through typed properties.
                Return rowsp_BoGenerateGAVRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but no rows. Without the InitVars call, the clone's
            ''' typed column fields would not refer to the clone's own columns, and properties such
            ''' as CF_TotalColumn would return the wrong object or Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds its new table through CreateInstance, which returns this
                ' type, so the cast always succeeds.
                Dim cln As sp_BoGenerateGAVDataTable = CType(MyBase.Clone,sp_BoGenerateGAVDataTable)
                ' Binds the clone's typed fields by name to the columns the base Clone just copied
                ' into it.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs an empty table of the same kind, such as in
            ''' Clone. Returning the typed class keeps the copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_BoGenerateGAVDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each field to an existing column by looking up its exact name.
            ''' DataColumnCollection returns Nothing for a name it does not have, so renaming a
            ''' column in InitClass without changing the matching string here leaves that field set
            ''' to Nothing. It has Friend access so that other code in the assembly, such as the
            ''' containing dataset, can bind the fields again after a schema change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names looked up here must match the names given to the DataColumn
                ' constructors in InitClass character for character.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEQT_MVFC = MyBase.Columns("EQT_MVFC")
                Me.columnEQT_ForMVFC = MyBase.Columns("EQT_ForMVFC")
                Me.columnBND_MVFC = MyBase.Columns("BND_MVFC")
                Me.columnBND_ForMVFC = MyBase.Columns("BND_ForMVFC")
                Me.columnCIS_MVFC = MyBase.Columns("CIS_MVFC")
                Me.columnCSH_MVFC = MyBase.Columns("CSH_MVFC")
                Me.columnDEV_MVFC = MyBase.Columns("DEV_MVFC")
                Me.columnOTH_MVFC = MyBase.Columns("OTH_MVFC")
                Me.columnTOT_MVFC = MyBase.Columns("TOT_MVFC")
                Me.columnEQT_VGains = MyBase.Columns("EQT_VGains")
                Me.columnEQT_ForVGains = MyBase.Columns("EQT_ForVGains")
                Me.columnBND_VGains = MyBase.Columns("BND_VGains")
                Me.columnBND_ForVGains = MyBase.Columns("BND_ForVGains")
                Me.columnLRA_VGains = MyBase.Columns("LRA_VGains")
                Me.columnDEV_VGains = MyBase.Columns("DEV_VGains")
                Me.columnCIS_VGains = MyBase.Columns("CIS_VGains")
                Me.columnCSH_VGains = MyBase.Columns("CSH_VGains")
                Me.columnCF_CashC = MyBase.Columns("CF_CashC")
                Me.columnCF_CashFX = MyBase.Columns("CF_CashFX")
                Me.columnCF_TradeDebtor = MyBase.Columns("CF_TradeDebtor")
                Me.columnCF_TradeCreditor = MyBase.Columns("CF_TradeCreditor")
                Me.columnCF_MngtDebtor = MyBase.Columns("CF_MngtDebtor")
                Me.columnCF_MngtCreditor = MyBase.Columns("CF_MngtCreditor")
                Me.columnCF_DivAccrual = MyBase.Columns("CF_DivAccrual")
                Me.columnCF_DivAccrualFX = MyBase.Columns("CF_DivAccrualFX")
                Me.columnCF_DivTaxRec = MyBase.Columns("CF_DivTaxRec")
                Me.columnCF_OthDebtor = MyBase.Columns("CF_OthDebtor")
                Me.columnCF_OthCreditor = MyBase.Columns("CF_OthCreditor")
                Me.columnCF_ProTax = MyBase.Columns("CF_ProTax")
                Me.columnCF_ProDefTax = MyBase.Columns("CF_ProDefTax")
                Me.columnCF_ProDistri = MyBase.Columns("CF_ProDistri")
                Me.columnCF_MngFeeBF = MyBase.Columns("CF_MngFeeBF")
                Me.columnCF_MngRebateBF = MyBase.Columns("CF_MngRebateBF")
                Me.columnCF_TrusteeFeeBF = MyBase.Columns("CF_TrusteeFeeBF")
                Me.columnCF_AuditorFeeBF = MyBase.Columns("CF_AuditorFeeBF")
                Me.columnCF_CustodianFeeBF = MyBase.Columns("CF_CustodianFeeBF")
                Me.columnCF_BrokerageFeeBF = MyBase.Columns("CF_BrokerageFeeBF")
                Me.columnCF_Others = MyBase.Columns("CF_Others")
                Me.columnCF_Total = MyBase.Columns("CF_Total")
                ' The lookup is by name, so the order of these assignments does not matter. Only
                ' InitClass fixes the column ordinals.
                Me.columnUP_GAV = MyBase.Columns("UP_GAV")
                Me.columnCF_OthCharges1BF = MyBase.Columns("CF_OthCharges1BF")
                Me.columnCF_OthCharges2BF = MyBase.Columns("CF_OthCharges2BF")
                Me.columnCF_LicensesFeeBF = MyBase.Columns("CF_LicensesFeeBF")
                Me.columnCF_GSTRevChargeBF = MyBase.Columns("CF_GSTRevChargeBF")
                Me.columnCF_PerfFeeBF = MyBase.Columns("CF_PerfFeeBF")
                Me.columnCF_OthCharges3BF = MyBase.Columns("CF_OthCharges3BF")
                Me.columnCF_AUMCharges1BF = MyBase.Columns("CF_AUMCharges1BF")
                Me.columnCF_AUMCharges2BF = MyBase.Columns("CF_AUMCharges2BF")
            End Sub
            
            ''' <summary>
            ''' Creates each column, stores it in its field, and adds it to the collection in one
            ''' fixed sequence. That sequence sets the ordinals that ItemArray uses in
            ''' Addsp_BoGenerateGAVRow. Each column has no expression (Nothing) and uses
            ''' MappingType.Element, so XML serialization writes each value as a child element
            ''' rather than an attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qFundCode is the only String column and sits at ordinal 0, so it is the first
                ' parameter of the long add overload.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' This and every column added after it are Decimal, so values of other numeric
                ' types are converted when stored, and text that cannot be parsed as a number is
                ' rejected.
                Me.columnEQT_MVFC = New Global.System.Data.DataColumn("EQT_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_MVFC)
                Me.columnEQT_ForMVFC = New Global.System.Data.DataColumn("EQT_ForMVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_ForMVFC)
                Me.columnBND_MVFC = New Global.System.Data.DataColumn("BND_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MVFC)
                Me.columnBND_ForMVFC = New Global.System.Data.DataColumn("BND_ForMVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_ForMVFC)
                Me.columnCIS_MVFC = New Global.System.Data.DataColumn("CIS_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCIS_MVFC)
                Me.columnCSH_MVFC = New Global.System.Data.DataColumn("CSH_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_MVFC)
                Me.columnDEV_MVFC = New Global.System.Data.DataColumn("DEV_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_MVFC)
                Me.columnOTH_MVFC = New Global.System.Data.DataColumn("OTH_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOTH_MVFC)
                Me.columnTOT_MVFC = New Global.System.Data.DataColumn("TOT_MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTOT_MVFC)
                Me.columnEQT_VGains = New Global.System.Data.DataColumn("EQT_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_VGains)
                Me.columnEQT_ForVGains = New Global.System.Data.DataColumn("EQT_ForVGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_ForVGains)
                Me.columnBND_VGains = New Global.System.Data.DataColumn("BND_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_VGains)
                Me.columnBND_ForVGains = New Global.System.Data.DataColumn("BND_ForVGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_ForVGains)
                Me.columnLRA_VGains = New Global.System.Data.DataColumn("LRA_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLRA_VGains)
                Me.columnDEV_VGains = New Global.System.Data.DataColumn("DEV_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_VGains)
                Me.columnCIS_VGains = New Global.System.Data.DataColumn("CIS_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCIS_VGains)
                Me.columnCSH_VGains = New Global.System.Data.DataColumn("CSH_VGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_VGains)
                Me.columnCF_CashC = New Global.System.Data.DataColumn("CF_CashC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_CashC)
                Me.columnCF_CashFX = New Global.System.Data.DataColumn("CF_CashFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_CashFX)
                Me.columnCF_TradeDebtor = New Global.System.Data.DataColumn("CF_TradeDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_TradeDebtor)
                Me.columnCF_TradeCreditor = New Global.System.Data.DataColumn("CF_TradeCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_TradeCreditor)
                Me.columnCF_MngtDebtor = New Global.System.Data.DataColumn("CF_MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_MngtDebtor)
                Me.columnCF_MngtCreditor = New Global.System.Data.DataColumn("CF_MngtCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_MngtCreditor)
                Me.columnCF_DivAccrual = New Global.System.Data.DataColumn("CF_DivAccrual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_DivAccrual)
                Me.columnCF_DivAccrualFX = New Global.System.Data.DataColumn("CF_DivAccrualFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_DivAccrualFX)
                Me.columnCF_DivTaxRec = New Global.System.Data.DataColumn("CF_DivTaxRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_DivTaxRec)
                Me.columnCF_OthDebtor = New Global.System.Data.DataColumn("CF_OthDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_OthDebtor)
                Me.columnCF_OthCreditor = New Global.System.Data.DataColumn("CF_OthCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_OthCreditor)
                Me.columnCF_ProTax = New Global.System.Data.DataColumn("CF_ProTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_ProTax)
                Me.columnCF_ProDefTax = New Global.System.Data.DataColumn("CF_ProDefTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_ProDefTax)
                Me.columnCF_ProDistri = New Global.System.Data.DataColumn("CF_ProDistri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_ProDistri)
                Me.columnCF_MngFeeBF = New Global.System.Data.DataColumn("CF_MngFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_MngFeeBF)
                Me.columnCF_MngRebateBF = New Global.System.Data.DataColumn("CF_MngRebateBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_MngRebateBF)
                Me.columnCF_TrusteeFeeBF = New Global.System.Data.DataColumn("CF_TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_TrusteeFeeBF)
                Me.columnCF_AuditorFeeBF = New Global.System.Data.DataColumn("CF_AuditorFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_AuditorFeeBF)
                Me.columnCF_CustodianFeeBF = New Global.System.Data.DataColumn("CF_CustodianFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_CustodianFeeBF)
                Me.columnCF_BrokerageFeeBF = New Global.System.Data.DataColumn("CF_BrokerageFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_BrokerageFeeBF)
                Me.columnCF_Others = New Global.System.Data.DataColumn("CF_Others", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_Others)
                ' CF_Total is stored as a plain value with no expression, so the table does not
                ' add up the other CF_ columns. Whatever the caller or the data source supplies is
                ' kept as given.
                Me.columnCF_Total = New Global.System.Data.DataColumn("CF_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_Total)
                ' UP_GAV is added here, between CF_Total and the charge columns. Moving this pair
                ' of lines would shift every later ordinal by one and break the long add overload.
                Me.columnUP_GAV = New Global.System.Data.DataColumn("UP_GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUP_GAV)
                Me.columnCF_OthCharges1BF = New Global.System.Data.DataColumn("CF_OthCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_OthCharges1BF)
                Me.columnCF_OthCharges2BF = New Global.System.Data.DataColumn("CF_OthCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_OthCharges2BF)
                Me.columnCF_LicensesFeeBF = New Global.System.Data.DataColumn("CF_LicensesFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_LicensesFeeBF)
                Me.columnCF_GSTRevChargeBF = New Global.System.Data.DataColumn("CF_GSTRevChargeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_GSTRevChargeBF)
                Me.columnCF_PerfFeeBF = New Global.System.Data.DataColumn("CF_PerfFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_PerfFeeBF)
                Me.columnCF_OthCharges3BF = New Global.System.Data.DataColumn("CF_OthCharges3BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_OthCharges3BF)
                Me.columnCF_AUMCharges1BF = New Global.System.Data.DataColumn("CF_AUMCharges1BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_AUMCharges1BF)
                ' CF_AUMCharges2BF is the last column, at ordinal 48, which makes 49 columns in
                ' total, matching the 49 parameters of Addsp_BoGenerateGAVRow.
                Me.columnCF_AUMCharges2BF = New Global.System.Data.DataColumn("CF_AUMCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCF_AUMCharges2BF)
                ' Only the fund code column has a length limit. It is set after the column has
                ' been added, and from then on any stored value longer than 15 characters is
                ' rejected.
                Me.columnqFundCode.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that is not yet part of Rows. It has to be passed to
            ''' Addsp_BoGenerateGAVRow(row) to be stored, otherwise it is simply discarded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BoGenerateGAVRow() As sp_BoGenerateGAVRow
                Return CType(Me.NewRow,sp_BoGenerateGAVRow)
            End Function
            
            ''' <summary>
            ''' NewRow and data-loading code call this to make each row. Returning the typed row
            ''' here is what makes every cast to sp_BoGenerateGAVRow in this class valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_BoGenerateGAVRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table produces, for code that creates
            ''' rows or arrays of rows by type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_BoGenerateGAVRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
