' Holds the schema and row access for a typed DataTable whose rows carry one qFundCode string and
' 48 Decimal columns, read through the column properties near the top. InitClass builds the schema
' by creating, storing and adding every column in a fixed order. InitVars later rebinds the same
' column fields by name to whatever the Columns collection holds, and Clone depends on that. Rows
' come from NewRow, which DataTable routes through NewRowFromBuilder so each one is an
' sp_BoGenerateGAVRow. The long Addsp_BoGenerateGAVRow overload fills a row by position through
' ItemArray, so its argument order must stay in step with the column order set in InitClass.
Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoGenerateGAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BoGenerateGAVRow)
        
        ''' <summary>
        ''' Each column property returns the DataColumn field cached by InitClass or InitVars, so
        ''' callers can index a row by column object, as in row(table.CF_TotalColumn), without a
        ''' name lookup. The value is Nothing until one of those two methods has run, and after
        ''' InitVars it is Nothing if no column named CF_Total exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_Total
            End Get
        End Property
        
        ''' <summary>
        ''' UP_GAV is column 41 of the 49 that InitClass adds (index 40), right after CF_Total, and
        ''' it is the slot the positional Add overload fills from its UP_GAV argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UP_GAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUP_GAV
            End Get
        End Property
        
        ''' <summary>
        ''' CF_OthCharges1BF through CF_AUMCharges2BF are the last eight columns InitClass adds, at
        ''' indexes 41 to 48, all Decimal and placed after UP_GAV.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_OthCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_OthCharges1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_OthCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_OthCharges2BF
            End Get
        End Property
        
        ''' <summary>
        ''' CF_LicensesFeeBF, CF_GSTRevChargeBF and CF_PerfFeeBF sit at indexes 43, 44 and 45, so in
        ''' the positional Add overload they take the 44th, 45th and 46th arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_LicensesFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_LicensesFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_GSTRevChargeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_GSTRevChargeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_PerfFeeBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_PerfFeeBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_OthCharges3BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_OthCharges3BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_AUMCharges1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_AUMCharges1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CF_AUMCharges2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF_AUMCharges2BF
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count each time, so it follows rows added by either Add overload. A row
        ''' marked deleted stays in Rows, and is still counted, until changes are accepted.
        ''' Browsable(false) keeps the property out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, table(0) returns the first row already cast. An index outside 0
        ''' to Count − 1, such as table(0) on an empty table, throws from the Rows collection
        ''' instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_BoGenerateGAVRow
            Get
                Return CType(Me.Rows(index),sp_BoGenerateGAVRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events use the same sp_BoGenerateGAVRowChangeEventHandler delegate type, so one
        ''' handler method with that signature can be attached to any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_BoGenerateGAVRowChanging As sp_BoGenerateGAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_BoGenerateGAVRowChanged As sp_BoGenerateGAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_BoGenerateGAVRowDeleting As sp_BoGenerateGAVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_BoGenerateGAVRowDeleted As sp_BoGenerateGAVRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller has already filled, usually one from Newsp_BoGenerateGAVRow.
        ''' Rows.Add throws if the row is already in a table or came from another table. Use this
        ''' overload when some Decimal columns must stay DBNull, which the positional overload
        ''' cannot express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_BoGenerateGAVRow(ByVal row As sp_BoGenerateGAVRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call by placing all 49 arguments into ItemArray by
        ''' position, so argument n lands in column n in InitClass order. Nearly every parameter is
        ''' Decimal, so reordering parameters or columns without the other swaps values silently
        ''' instead of failing to compile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addsp_BoGenerateGAVRow( _
                    ByVal qFundCode As String,  _
                    ByVal EQT_MVFC As Decimal,  _
                    ByVal EQT_ForMVFC As Decimal,  _
                    ByVal BND_MVFC As Decimal,  _
                    ByVal BND_ForMVFC As Decimal,  _
                    ByVal CIS_MVFC As Decimal,  _
                    ByVal CSH_MVFC As Decimal,  _
                    ByVal DEV_MVFC As Decimal,  _
                    ByVal OTH_MVFC As Decimal,  _
                    ByVal TOT_MVFC As Decimal,  _
                    ByVal EQT_VGains As Decimal,  _
                    ByVal EQT_ForVGains As Decimal,  _
                    ByVal BND_VGains As Decimal,  _
                    ByVal BND_ForVGains As Decimal,  _
                    ByVal LRA_VGains As Decimal,  _
                    ByVal DEV_VGains As Decimal,  _
                    ByVal CIS_VGains As Decimal,  _
                    ByVal CSH_VGains As Decimal,  _
                    ByVal CF_CashC As Decimal,  _
                    ByVal CF_CashFX As Decimal,  _
                    ByVal CF_TradeDebtor As Decimal,  _
                    ByVal CF_TradeCreditor As Decimal,  _
                    ByVal CF_MngtDebtor As Decimal,  _
                    ByVal CF_MngtCreditor As Decimal,  _
                    ByVal CF_DivAccrual As Decimal,  _
                    ByVal CF_DivAccrualFX As Decimal,  _
                    ByVal CF_DivTaxRec As Decimal,  _
                    ByVal CF_OthDebtor As Decimal,  _
                    ByVal CF_OthCreditor As Decimal,  _
                    ByVal CF_ProTax As Decimal,  _
                    ByVal CF_ProDefTax As Decimal,  _
                    ByVal CF_ProDistri As Decimal,  _
                    ByVal CF_MngFeeBF As Decimal,  _
                    ByVal CF_MngRebateBF As Decimal,  _
                    ByVal CF_TrusteeFeeBF As Decimal,  _
                    ByVal CF_AuditorFeeBF As Decimal,  _
                    ByVal CF_CustodianFeeBF As Decimal,  _
                    ByVal CF_BrokerageFeeBF As Decimal,  _
                    ByVal CF_Others As Decimal,  _
                    ByVal CF_Total As Decimal,  _
                    ByVal UP_GAV As Decimal,  _
                    ByVal CF_OthCharges1BF As Decimal,  _
                    ByVal CF_OthCharges2BF As Decimal,  _
                    ByVal CF_LicensesFeeBF As Decimal,  _
                    ByVal CF_GSTRevChargeBF As Decimal,  _
                    ByVal CF_PerfFeeBF As Decimal,  _
                    ByVal CF_OthCharges3BF As Decimal,  _
                    ByVal CF_AUMCharges1BF As Decimal,  _
                    ByVal CF_AUMCharges2BF As Decimal) As sp_BoGenerateGAVRow
            ' NewRow goes through NewRowFromBuilder, which is why this CType cast succeeds. The
            ' row stays detached until the Rows.Add below.
            Dim rowsp_BoGenerateGAVRow As sp_BoGenerateGAVRow = CType(Me.NewRow,sp_BoGenerateGAVRow)
            ' Array order is the contract with InitClass: index 0 is qFundCode, index 9 TOT_MVFC,
            ' index 39 CF_Total, index 40 UP_GAV and index 48 CF_AUMCharges2BF. A Decimal argument
            ' passed as Nothing arrives here as 0, not DBNull.
            Dim columnValuesArray() As Object = New Object() {qFundCode, EQT_MVFC, EQT_ForMVFC, BND_MVFC, BND_ForMVFC, CIS_MVFC, CSH_MVFC, DEV_MVFC, OTH_MVFC, TOT_MVFC, EQT_VGains, EQT_ForVGains, BND_VGains, BND_ForVGains, LRA_VGains, DEV_VGains, CIS_VGains, CSH_VGains, CF_CashC, CF_CashFX, CF_TradeDebtor, CF_TradeCreditor, CF_MngtDebtor, CF_MngtCreditor, CF_DivAccrual, CF_DivAccrualFX, CF_DivTaxRec, CF_OthDebtor, CF_OthCreditor, CF_ProTax, CF_ProDefTax, CF_ProDistri, CF_MngFeeBF, CF_MngRebateBF, CF_TrusteeFeeBF, CF_AuditorFeeBF, CF_CustodianFeeBF, CF_BrokerageFeeBF, CF_Others, CF_Total, UP_GAV, CF_OthCharges1BF, CF_OthCharges2BF, CF_LicensesFeeBF, CF_GSTRevChargeBF, CF_PerfFeeBF, CF_OthCharges3BF, CF_AUMCharges1BF, CF_AUMCharges2BF}
            ' Setting ItemArray writes every column in one step. A qFundCode longer than the 15
            ' characters allowed by MaxLength makes this assignment throw before the row is added.
            rowsp_BoGenerateGAVRow.ItemArray = columnValuesArray
            ' The row is appended at the end, so it becomes reachable as Item(Count − 1), and it
            ' holds RowState Added until changes are accepted.
            Me.Rows.Add(rowsp_BoGenerateGAVRow)
            ' Returns the same row object that now sits in the table, so later edits through it
            ' change the stored row.
            Return rowsp_BoGenerateGAVRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema without any rows and obtains the new table from
        ''' CreateInstance. InitVars then points the copy's column fields at the entries in the
        ''' copy's own Columns collection, so properties such as UP_GAVColumn on the clone resolve
        ''' by name against the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' This cast holds because CreateInstance returns sp_BoGenerateGAVDataTable. The copy
            ' contains no rows.
            Dim cln As sp_BoGenerateGAVDataTable = CType(MyBase.Clone,sp_BoGenerateGAVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls CreateInstance whenever it needs a fresh table of the same class, as in
        ''' Clone, so copies stay sp_BoGenerateGAVDataTable and the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BoGenerateGAVDataTable()
        End Function
        
        ''' <summary>
        ''' Only looks columns up by name and creates nothing, so it expects the columns to exist
        ''' already. For an absent name, Columns(name) returns Nothing, which leaves that field and
        ''' its property Nothing instead of throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each name string must match the one used in InitClass. A column renamed there but
            ' not here does not fail at this point; the field is simply left Nothing, and code
            ' that uses the matching property then gets Nothing as the column.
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
        ''' Builds the schema by creating each column, storing it in its field and adding it to
        ''' Columns at once, so Columns ends with 49 entries in the exact order that ItemArray and
        ''' the positional Add overload rely on. Running it on a table that already holds these
        ''' names would throw, because Columns.Add rejects a duplicate column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' qFundCode is the only String column. The other 48 columns are Decimal, and none gets
            ' a default value, so a row from NewRow holds DBNull in every column until it is
            ' assigned.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' MappingType.Element means each column is written as a child element of the row's
            ' element when the table is serialized to XML.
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
            ' CF_Total and UP_GAV are plain stored columns. Their expression argument is Nothing,
            ' so the table computes nothing and keeps whatever value is assigned, even one that
            ' does not match other columns.
            Me.columnCF_Total = New Global.System.Data.DataColumn("CF_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_Total)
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
            Me.columnCF_AUMCharges2BF = New Global.System.Data.DataColumn("CF_AUMCharges2BF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF_AUMCharges2BF)
            ' Set after the column has been added. A value over 15 characters is rejected with an
            ' exception at assignment, so a 16-character code fails while a 15-character one is
            ' stored.
            Me.columnqFundCode.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached row, typed as sp_BoGenerateGAVRow, with every column DBNull. It joins
        ''' the table only when it is passed to Addsp_BoGenerateGAVRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_BoGenerateGAVRow() As sp_BoGenerateGAVRow
            Return CType(Me.NewRow,sp_BoGenerateGAVRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this override, so every row the table creates is an
        ''' sp_BoGenerateGAVRow. That is what lets the casts in Newsp_BoGenerateGAVRow, Item and the
        ''' positional Add overload succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_BoGenerateGAVRow(builder)
        End Function
        
        ''' <summary>
        ''' DataTable uses the reported type when it builds row arrays, so results such as those
        ''' from Select can be cast to arrays of sp_BoGenerateGAVRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BoGenerateGAVRow)
        End Function
        
    End Class
    
End Class
End Namespace
