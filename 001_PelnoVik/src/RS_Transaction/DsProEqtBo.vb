' Defines a typed in-memory table, nested in the DsProEqtBo data set, whose rows each hold 28
' fixed, typed columns, from DECLAREID through SettleCurr. InitClass builds the columns and their
' string length limits, and InitVars rebinds the cached column fields by name, which Clone relies
' on because a copied table has new column objects. Rows enter through the two Add overloads or
' through NewRow, and both paths reach NewRowFromBuilder, so each row the table creates is the
' typed row class. The four row-event overrides pass the base DataTable notifications on as typed
' events. GetTypedTableSchema describes the table for XML schema consumers and adds the data set's
' schema to the caller's set unless its comparison finds that schema already there.
Namespace RS_Transaction
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)
        
        ''' <summary>
        ''' Each column field caches the DataColumn of the same name so this class can reach a
        ''' column without a name lookup; InitClass fills the fields when it creates the columns and
        ''' InitVars refills them from an existing Columns collection.
        ''' </summary>
        Private columnDECLAREID As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' qTrnCode is limited to 2 characters by InitClass, so longer codes are rejected when a
        ''' row value is set.
        ''' </summary>
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnTrnDesc As Global.System.Data.DataColumn
        
        Private columnDeclareDate As Global.System.Data.DataColumn
        
        Private columnExecuteDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TBasis is stored as Integer; a non-numeric value assigned through ItemArray fails
        ''' conversion instead of being kept as text.
        ''' </summary>
        Private columnTBasis As Global.System.Data.DataColumn
        
        Private columnRIGHTSCODE As Global.System.Data.DataColumn
        
        Private columnRIGHTSNAME As Global.System.Data.DataColumn
        
        Private columnRIGHTSDESC As Global.System.Data.DataColumn
        
        Private columnExercisePrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ratio is the only Decimal column; ExercisePrice, the rate columns and ReinvestmentPrice
        ''' are Double, so those carry binary floating-point rounding while Ratio keeps exact
        ''' decimal digits.
        ''' </summary>
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnDivRate As Global.System.Data.DataColumn
        
        Private columnTEDivRate As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Remarks is the one string column whose MaxLength is Int32.MaxValue, so in practice its
        ''' length is not limited.
        ''' </summary>
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnMSTCOUNT As Global.System.Data.DataColumn
        
        Private columnTRNCOUNT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DECSTATUS holds at most 3 characters, as set in InitClass.
        ''' </summary>
        Private columnDECSTATUS As Global.System.Data.DataColumn
        
        Private columnSELECTDATE As Global.System.Data.DataColumn
        
        Private columnRoundOption As Global.System.Data.DataColumn
        
        Private columnRoundDecPoint As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnOthDivFeeRate As Global.System.Data.DataColumn
        
        Private columnReinvestmentPrice As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SettleCurr is limited to 3 characters, the same limit as DECSTATUS.
        ''' </summary>
        Private columnSettleCurr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed; handlers get the row already
        ''' cast to the typed row class plus the DataRowAction, and a handler that throws stops the
        ''' change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanging As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row change has been applied, with the same typed row
        ''' and action as the Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanged As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting when a row is about to be marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleting As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted state, so most of its current
        ''' values can no longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleted As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
            ' Rows.Add throws if the row already belongs to a table, or was created by another
            ' table, so the row should come from NewpBoEqtEvtDeclareTrnSelectStatusRow on this
            ' same table.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call and returns it, so the caller can keep a
        ''' reference to the added row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpBoEqtEvtDeclareTrnSelectStatusRow( _
                    ByVal DECLAREID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal StockName As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal TrnDesc As String,  _
                    ByVal DeclareDate As Date,  _
                    ByVal ExecuteDate As Date,  _
                    ByVal TBasis As Integer,  _
                    ByVal RIGHTSCODE As String,  _
                    ByVal RIGHTSNAME As String,  _
                    ByVal RIGHTSDESC As String,  _
                    ByVal ExercisePrice As Double,  _
                    ByVal Ratio As Decimal,  _
                    ByVal DivRate As Double,  _
                    ByVal TEDivRate As Double,  _
                    ByVal TaxRate As Double,  _
                    ByVal Remarks As String,  _
                    ByVal MSTCOUNT As Integer,  _
                    ByVal TRNCOUNT As Integer,  _
                    ByVal DECSTATUS As String,  _
                    ByVal SELECTDATE As Date,  _
                    ByVal RoundOption As Integer,  _
                    ByVal RoundDecPoint As Integer,  _
                    ByVal MaturityDate As Date,  _
                    ByVal OthDivFeeRate As Double,  _
                    ByVal ReinvestmentPrice As Double,  _
                    ByVal SettleDate As Date,  _
                    ByVal SettleCurr As String) As pBoEqtEvtDeclareTrnSelectStatusRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' always succeeds.
            Dim rowpBoEqtEvtDeclareTrnSelectStatusRow As pBoEqtEvtDeclareTrnSelectStatusRow = CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
            ' The array order must match the order InitClass adds the columns, since ItemArray
            ' assigns by position; DeclareDate is sixth here and sixth in InitClass, and swapping
            ' two entries would put values into the wrong columns or fail type conversion. The
            ' Date and numeric parameters are value types, so passing Nothing yields their default
            ' values, such as Date.MinValue or 0, rather than DBNull.
            Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis, RIGHTSCODE, RIGHTSNAME, RIGHTSDESC, ExercisePrice, Ratio, DivRate, TEDivRate, TaxRate, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, OthDivFeeRate, ReinvestmentPrice, SettleDate, SettleCurr}
            ' ItemArray converts and checks each value before the row joins the table; for example
            ' a 3-character qTrnCode against its limit of 2 throws here, leaving the table
            ' unchanged.
            rowpBoEqtEvtDeclareTrnSelectStatusRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, which reach the typed
            ' events below.
            Me.Rows.Add(rowpBoEqtEvtDeclareTrnSelectStatusRow)
            Return rowpBoEqtEvtDeclareTrnSelectStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, through CreateInstance, so the copy is this
            ' typed class but has its own new column objects.
            Dim cln As pBoEqtEvtDeclareTrnSelectStatusDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnSelectStatusDataTable)
            ' Without this the clone's cached column fields would not point at the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table of the same kind, which
            ' keeps clones and copies typed.
            Return New pBoEqtEvtDeclareTrnSelectStatusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDECLAREID = MyBase.Columns("DECLAREID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            Me.columnDeclareDate = MyBase.Columns("DeclareDate")
            Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
            Me.columnTBasis = MyBase.Columns("TBasis")
            Me.columnRIGHTSCODE = MyBase.Columns("RIGHTSCODE")
            Me.columnRIGHTSNAME = MyBase.Columns("RIGHTSNAME")
            Me.columnRIGHTSDESC = MyBase.Columns("RIGHTSDESC")
            Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnDivRate = MyBase.Columns("DivRate")
            Me.columnTEDivRate = MyBase.Columns("TEDivRate")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnMSTCOUNT = MyBase.Columns("MSTCOUNT")
            Me.columnTRNCOUNT = MyBase.Columns("TRNCOUNT")
            Me.columnDECSTATUS = MyBase.Columns("DECSTATUS")
            Me.columnSELECTDATE = MyBase.Columns("SELECTDATE")
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnOthDivFeeRate = MyBase.Columns("OthDivFeeRate")
            Me.columnReinvestmentPrice = MyBase.Columns("ReinvestmentPrice")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettleCurr = MyBase.Columns("SettleCurr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDECLAREID = New Global.System.Data.DataColumn("DECLAREID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECLAREID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnDeclareDate = New Global.System.Data.DataColumn("DeclareDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclareDate)
            Me.columnExecuteDate = New Global.System.Data.DataColumn("ExecuteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuteDate)
            Me.columnTBasis = New Global.System.Data.DataColumn("TBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBasis)
            Me.columnRIGHTSCODE = New Global.System.Data.DataColumn("RIGHTSCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIGHTSCODE)
            Me.columnRIGHTSNAME = New Global.System.Data.DataColumn("RIGHTSNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIGHTSNAME)
            Me.columnRIGHTSDESC = New Global.System.Data.DataColumn("RIGHTSDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIGHTSDESC)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnDivRate = New Global.System.Data.DataColumn("DivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivRate)
            Me.columnTEDivRate = New Global.System.Data.DataColumn("TEDivRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEDivRate)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnMSTCOUNT = New Global.System.Data.DataColumn("MSTCOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTCOUNT)
            Me.columnTRNCOUNT = New Global.System.Data.DataColumn("TRNCOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRNCOUNT)
            Me.columnDECSTATUS = New Global.System.Data.DataColumn("DECSTATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECSTATUS)
            Me.columnSELECTDATE = New Global.System.Data.DataColumn("SELECTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELECTDATE)
            Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnOthDivFeeRate = New Global.System.Data.DataColumn("OthDivFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDivFeeRate)
            Me.columnReinvestmentPrice = New Global.System.Data.DataColumn("ReinvestmentPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReinvestmentPrice)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleCurr = New Global.System.Data.DataColumn("SettleCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurr)
            ' MaxLength only affects String columns; DECLAREID allows 20 characters, so a
            ' 21-character ID is rejected when the value is set.
            Me.columnDECLAREID.MaxLength = 20
            Me.columnqStockCode.MaxLength = 20
            Me.columnStockName.MaxLength = 200
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTrnDesc.MaxLength = 30
            Me.columnRIGHTSCODE.MaxLength = 15
            Me.columnRIGHTSNAME.MaxLength = 50
            Me.columnRIGHTSDESC.MaxLength = 50
            ' 2147483647 is Int32.MaxValue, which leaves Remarks without a practical length limit.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnDECSTATUS.MaxLength = 3
            Me.columnSettleCurr.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpBoEqtEvtDeclareTrnSelectStatusRow() As pBoEqtEvtDeclareTrnSelectStatusRow
            ' Returns a detached row with this table's columns; it only joins the table once
            ' passed to the row Add overload.
            Return CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, so every row this table creates is the typed row
            ' class.
            Return New pBoEqtEvtDeclareTrnSelectStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(pBoEqtEvtDeclareTrnSelectStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so general RowChanged subscribers are notified before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The check reads the event's hidden backing field and skips building the typed event
            ' arguments when no handler is attached.
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanged(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first here too, and an exception from either the base or a typed
            ' handler stops the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanging(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is already in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleted(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so handlers can still read its
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleting(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
            ' Rows.Remove takes the row out of the table entirely, unlike Delete, so no Deleted
            ' row is left for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set is built only to read its Namespace and serializable schema; no data
            ' is placed in it.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits any XML Schema content, zero to unbounded times, validated
            ' laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' form in which DataSet writes changed data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values let a reader check that the schema belongs to this data set's namespace
            ' and to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pBoEqtEvtDeclareTrnSelectStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are compared; when none is present the
            ' loop is skipped and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written to s1 once and each candidate schema is
                    ' written to s2 for a byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so each candidate is written from the start and
                        ' not appended to the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths skip the byte scan; for example a 500-byte s1 against
                        ' a 480-byte candidate goes straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched; XmlSchemaSet accepts several schemas with one
            ' target namespace, so a differing schema for the same namespace is added alongside
            ' it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
