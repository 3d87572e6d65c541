' Defines a strongly typed table, nested in the partial DataSet DsProEqtBo, with 28 columns of
' string, date, integer, double and decimal values, and typed rows, events and schema support.
' InitClass creates the columns and adds them in a fixed order; that order is the positional
' layout the value-list overload of AddpBoEqtEvtDeclareTrnSelectStatusRow relies on. InitVars
' re-points the cached column fields at whatever columns the table currently holds, by name, and
' Clone calls it on each copy. The OnRow overrides let the base table raise its untyped events
' first, then re-raise them as typed events. GetTypedTableSchema describes the table for XML
' schema export and adds the owning DataSet's schema to a schema set at most once per identical
' content.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UnitPricing
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
            Inherits TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)
            
            ''' <summary>
            ''' Cached column references used instead of name lookups; InitClass assigns them when
            ''' it builds the columns, and InitVars reassigns them by name, so they stay Nothing
            ''' until one of the two has run on this instance.
            ''' </summary>
            Private columnDECLAREID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnTrnDesc As DataColumn
            
            Private columnDeclareDate As DataColumn
            
            Private columnExecuteDate As DataColumn
            
            Private columnTBasis As DataColumn
            
            Private columnRIGHTSCODE As DataColumn
            
            Private columnRIGHTSNAME As DataColumn
            
            Private columnRIGHTSDESC As DataColumn
            
            Private columnExercisePrice As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnDivRate As DataColumn
            
            Private columnTEDivRate As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnMSTCOUNT As DataColumn
            
            Private columnTRNCOUNT As DataColumn
            
            Private columnDECSTATUS As DataColumn
            
            Private columnSELECTDATE As DataColumn
            
            Private columnRoundOption As DataColumn
            
            Private columnRoundDecPoint As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnOthDivFeeRate As DataColumn
            
            Private columnReinvestmentPrice As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnSettleCurr As DataColumn
            
            ''' <summary>
            ''' Each typed event is raised from the matching OnRow override only after the base
            ''' DataTable has raised its own untyped event, and only when at least one handler is
            ''' attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanging As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanged As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleting As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleted As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
                ' The row must come from this table's NewRow or
                ' NewpBoEqtEvtDeclareTrnSelectStatusRow; DataRowCollection.Add rejects a row that
                ' already belongs to a table, and adding raises the RowChanging and RowChanged
                ' events with the Add action.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal DECLAREID As String, ByVal qStockCode As String, ByVal StockName As String, ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal DeclareDate As Date, ByVal ExecuteDate As Date, ByVal TBasis As Integer, ByVal RIGHTSCODE As String, ByVal RIGHTSNAME As String, ByVal RIGHTSDESC As String, ByVal ExercisePrice As Double, ByVal Ratio As Decimal, ByVal DivRate As Double, ByVal TEDivRate As Double, ByVal TaxRate As Double, ByVal Remarks As String, ByVal MSTCOUNT As Integer, ByVal TRNCOUNT As Integer, ByVal DECSTATUS As String, ByVal SELECTDATE As Date, ByVal RoundOption As Integer, ByVal RoundDecPoint As Integer, ByVal MaturityDate As Date, ByVal OthDivFeeRate As Double, ByVal ReinvestmentPrice As Double, ByVal SettleDate As Date, ByVal SettleCurr As String) As pBoEqtEvtDeclareTrnSelectStatusRow
                ' NewRow goes through NewRowFromBuilder below, so the cast to the typed row cannot
                ' fail for rows made by this table.
                Dim rowpBoEqtEvtDeclareTrnSelectStatusRow As pBoEqtEvtDeclareTrnSelectStatusRow = CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
                ' The values are matched to columns purely by position, so this array's order must
                ' equal the order InitClass adds the columns; for example Ratio is the 13th value
                ' and lands in the 13th column, which is Decimal, and moving a column in InitClass
                ' without moving it here would put values into the wrong column or fail
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis, RIGHTSCODE, RIGHTSNAME, RIGHTSDESC, ExercisePrice, Ratio, DivRate, TEDivRate, TaxRate, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, OthDivFeeRate, ReinvestmentPrice, SettleDate, SettleCurr}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' string longer than that column's MaxLength (for example a three-character
                ' qTrnCode against its limit of 2) throws here, before the row is added.
                rowpBoEqtEvtDeclareTrnSelectStatusRow.ItemArray = columnValuesArray
                ' The row joins the table only after all values are set, so RowChanging and
                ' RowChanged handlers observe the complete row.
                Me.Rows.Add(rowpBoEqtEvtDeclareTrnSelectStatusRow)
                Return rowpBoEqtEvtDeclareTrnSelectStatusRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance; InitVars then binds that copy's column fields to the copy's own
                ' columns by name, so its typed accessors do not depend on how the fields were set
                ' before the copy.
                Dim cln As pBoEqtEvtDeclareTrnSelectStatusDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnSelectStatusDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Supplies the typed subclass whenever the base DataTable needs a fresh empty
                ' instance, as in Clone, so copies stay of this type.
                Return New pBoEqtEvtDeclareTrnSelectStatusDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' DataColumnCollection returns Nothing for a name it does not contain, so a table
                ' whose schema lacks one of these columns leaves that field Nothing instead of
                ' failing here; any code that later uses the field would then fail.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The add order here fixes each column's ordinal, which
                ' AddpBoEqtEvtDeclareTrnSelectStatusRow and ItemArray depend on; every column is
                ' an element mapping with no expression, so all values are stored, not computed.
                Me.columnDECLAREID = New DataColumn("DECLAREID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDECLAREID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnDeclareDate = New DataColumn("DeclareDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDeclareDate)
                Me.columnExecuteDate = New DataColumn("ExecuteDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuteDate)
                Me.columnTBasis = New DataColumn("TBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBasis)
                Me.columnRIGHTSCODE = New DataColumn("RIGHTSCODE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRIGHTSCODE)
                Me.columnRIGHTSNAME = New DataColumn("RIGHTSNAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRIGHTSNAME)
                Me.columnRIGHTSDESC = New DataColumn("RIGHTSDESC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRIGHTSDESC)
                Me.columnExercisePrice = New DataColumn("ExercisePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExercisePrice)
                Me.columnRatio = New DataColumn("Ratio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnDivRate = New DataColumn("DivRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivRate)
                Me.columnTEDivRate = New DataColumn("TEDivRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEDivRate)
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnMSTCOUNT = New DataColumn("MSTCOUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMSTCOUNT)
                Me.columnTRNCOUNT = New DataColumn("TRNCOUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRNCOUNT)
                Me.columnDECSTATUS = New DataColumn("DECSTATUS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDECSTATUS)
                Me.columnSELECTDATE = New DataColumn("SELECTDATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSELECTDATE)
                Me.columnRoundOption = New DataColumn("RoundOption", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundOption)
                Me.columnRoundDecPoint = New DataColumn("RoundDecPoint", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundDecPoint)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnOthDivFeeRate = New DataColumn("OthDivFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthDivFeeRate)
                Me.columnReinvestmentPrice = New DataColumn("ReinvestmentPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestmentPrice)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleCurr = New DataColumn("SettleCurr", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleCurr)
                ' MaxLength limits apply only to the string columns; numeric and date columns have
                ' none, and an assignment that exceeds a limit is rejected with an exception
                ' instead of being truncated.
                Me.columnDECLAREID.MaxLength = 20
                Me.columnqStockCode.MaxLength = 20
                Me.columnStockName.MaxLength = 200
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.MaxLength = 30
                Me.columnRIGHTSCODE.MaxLength = 15
                Me.columnRIGHTSNAME.MaxLength = 50
                Me.columnRIGHTSDESC.MaxLength = 50
                ' Remarks gets Integer.MaxValue as its limit, which in practice places no bound on
                ' its length.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnDECSTATUS.MaxLength = 3
                Me.columnSettleCurr.MaxLength = 3
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpBoEqtEvtDeclareTrnSelectStatusRow() As pBoEqtEvtDeclareTrnSelectStatusRow
                ' NewRow returns a detached row carrying this table's schema; it is not part of
                ' Rows until passed to AddpBoEqtEvtDeclareTrnSelectStatusRow or Rows.Add.
                Return CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base DataTable calls this for every new row, which is why the row collection
                ' holds pBoEqtEvtDeclareTrnSelectStatusRow instances and the casts in this class
                ' succeed.
                Return New pBoEqtEvtDeclareTrnSelectStatusRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable so that row arrays it builds
                ' internally have the typed element type.
                Return GetType(pBoEqtEvtDeclareTrnSelectStatusRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first means handlers of the plain DataTable.RowChanged event
                ' run before the typed RowChanged handlers.
                MyBase.OnRowChanged(e)
                ' VB exposes an event's hidden backing delegate as the event name plus "Event"; it
                ' is Nothing when no one has subscribed, and this check skips building the typed
                ' event arguments in that case.
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row to the typed row is valid because every row of this table
                    ' is created by NewRowFromBuilder.
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanged(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing events run before the change is committed; a handler that throws, on
                ' either the untyped or the typed event, stops the change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanging(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires once the row's state is Deleted, so typed handlers reading current
                ' column values from the row will find none.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleted(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same ordering as the other overrides: the base RowDeleting event first, then the
                ' typed one, both before the row is actually removed or marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleting(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
                ' Rows.Remove takes the row out of the collection at once instead of only marking
                ' it Deleted, so no pending delete remains for a later update to act on; it still
                ' raises the deleting and deleted events.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type that describes this table for consumers of XML schemas,
                ' such as serializers asking a typed table for its schema.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace,
                ' validated laxly, leaving room for an inline schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the diffgram namespace, also lax,
                ' leaving room for the row data in DataSet diffgram format.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet's namespace and this table's type
                ' name, so a reader of the schema can tell which typed table it describes.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoEqtEvtDeclareTrnSelectStatusDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet's schema is serialized, not just this table's, since the table
                ' type refers to the dataset's namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas under the same target namespace, each is
                ' compared byte for byte with the dataset schema to avoid adding the same one
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the dataset schema's bytes once; s2 is reused for each
                        ' candidate schema in the set.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous
                            ' candidate from mixing into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths mean different content, so the byte loop runs only
                            ' for candidates of equal size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in lockstep and stops at the first
                                ' differing byte or at the end of s1; the loop body is empty
                                ' because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 fully consumed means every byte matched, so an identical
                                ' schema is already present and the type is returned without
                                ' adding anything.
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
                ' Reached when the namespace was absent or no candidate matched: the first call
                ' for a given set adds the schema, and a later call with the same set finds the
                ' identical bytes and returns early at the comparison above.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
