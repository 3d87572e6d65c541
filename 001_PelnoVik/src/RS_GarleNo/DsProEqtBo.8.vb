' Defines part of the typed tables nested in the DsProEqtBo DataSet: row creation, cloning, column
' setup, typed row events and XML schema export for pBoEqtEvtDeclareTrnSelectStatusDataTable, plus
' the column fields, constructors and column accessors of BoEqtEvtDeclareTrnDataTable. Each table
' keeps one private DataColumn field per column. InitClass creates those columns in a fixed order,
' and InitVars finds them again by name after a clone or deserialization. Rows are built through
' NewRowFromBuilder, so every row in these tables is the typed row class. The On* overrides pass
' the base row events on and raise typed events that carry the typed row. GetTypedTableSchema
' gives the XML schema for the table and adds the DataSet schema to the caller's schema set only
' once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, and only when at least
            ''' one handler is attached, so a handler still sees the row's current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleting As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row's state has become Deleted; reading current
            ''' values of the row in a handler at that point throws, so handlers should use the row
            ''' state or original values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleted As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal DECLAREID As String, ByVal qStockCode As String, ByVal StockName As String, ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal DeclareDate As Date, ByVal ExecuteDate As Date, ByVal TBasis As Integer, ByVal RIGHTSCODE As String, ByVal RIGHTSNAME As String, ByVal RIGHTSDESC As String, ByVal ExercisePrice As Double, ByVal Ratio As Decimal, ByVal DivRate As Double, ByVal TEDivRate As Double, ByVal TaxRate As Double, ByVal Remarks As String, ByVal MSTCOUNT As Integer, ByVal TRNCOUNT As Integer, ByVal DECSTATUS As String, ByVal SELECTDATE As Date, ByVal RoundOption As Integer, ByVal RoundDecPoint As Integer, ByVal MaturityDate As Date, ByVal OthDivFeeRate As Double, ByVal ReinvestmentPrice As Double, ByVal SettleDate As Date, ByVal SettleCurr As String) As pBoEqtEvtDeclareTrnSelectStatusRow
                Dim rowpBoEqtEvtDeclareTrnSelectStatusRow As pBoEqtEvtDeclareTrnSelectStatusRow = CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
                ' Position in this array decides the target column: DECLAREID goes to ordinal 0,
                ' DeclareDate to ordinal 5 and SettleCurr to ordinal 27, matching the Columns.Add
                ' sequence in InitClass; reordering either list silently shifts values or causes
                ' type conversion errors.
                Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis, RIGHTSCODE, RIGHTSNAME, RIGHTSDESC, ExercisePrice, Ratio, DivRate, TEDivRate, TaxRate, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, OthDivFeeRate, ReinvestmentPrice, SettleDate, SettleCurr}
                ' Assigning ItemArray converts each value to its column type and checks string
                ' MaxLength, so a qTrnCode longer than 2 characters fails here before the row is
                ' ever added.
                rowpBoEqtEvtDeclareTrnSelectStatusRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the Add action, which
                ' reach the typed events through OnRowChanging and OnRowChanged below.
                Me.Rows.Add(rowpBoEqtEvtDeclareTrnSelectStatusRow)
                Return rowpBoEqtEvtDeclareTrnSelectStatusRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the column schema into a new instance obtained from
                ' CreateInstance, but that instance's column fields are still Nothing, so InitVars
                ' must bind them by name before the clone is used.
                Dim cln As pBoEqtEvtDeclareTrnSelectStatusDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnSelectStatusDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed table instead of a plain
                ' DataTable; without it the cast in Clone would fail.
                Return New pBoEqtEvtDeclareTrnSelectStatusDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column is mapped as an XML element, so each value is written as a child
                ' element rather than an attribute when the table is serialized to XML.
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
                ' MaxLength limits only the string columns; assigning a longer string to one of
                ' them raises an exception, for example a 21 character DECLAREID or qStockCode.
                Me.columnDECLAREID.MaxLength = 20
                Me.columnqStockCode.MaxLength = 20
                Me.columnStockName.MaxLength = 50
                ' qTrnCode is limited to 2 characters, while DECSTATUS and SettleCurr further down
                ' are limited to 3.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.MaxLength = 30
                Me.columnRIGHTSCODE.MaxLength = 15
                Me.columnRIGHTSNAME.MaxLength = 50
                Me.columnRIGHTSDESC.MaxLength = 50
                ' Remarks gets the largest Integer value as its limit, which in practice leaves
                ' its length unbounded.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnDECSTATUS.MaxLength = 3
                Me.columnSettleCurr.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoEqtEvtDeclareTrnSelectStatusRow() As pBoEqtEvtDeclareTrnSelectStatusRow
                ' Returns a detached row with this table's schema; it must still be filled and
                ' added with AddpBoEqtEvtDeclareTrnSelectStatusRow before it belongs to Rows.
                Return CType(Me.NewRow,pBoEqtEvtDeclareTrnSelectStatusRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this hook, which is why every row created for this table
                ' is the typed row class that the casts elsewhere expect.
                Return New pBoEqtEvtDeclareTrnSelectStatusRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table so that internal arrays of rows
                ' are created with that element type.
                Return GetType(pBoEqtEvtDeclareTrnSelectStatusRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so the untyped RowChanged event fires before the
                ' typed one.
                MyBase.OnRowChanged(e)
                ' VB exposes each event's delegate as a hidden field named after the event plus
                ' Event; checking it for Nothing skips building the typed argument when no handler
                ' is attached.
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangedEvent) Is Nothing) Then
                    ' The cast to the typed row always succeeds because NewRowFromBuilder is the
                    ' only source of rows for this table.
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanged(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before a change is committed, so a handler that throws here
                ' stops the add or edit from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanging(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the deletion after the base event; the typed argument carries the same
                ' row and action as the base argument.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleted(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws on this typed event stops the delete, because it runs
                ' before the row state changes.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleting(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
                ' Rows.Remove drops the row outright, like Delete followed by AcceptChanges, so
                ' the removal leaves no Deleted row behind for a data adapter to send to a
                ' database.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and serializable schema;
                ' it holds no data from the caller.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' The first wildcard accepts any number of elements, including none, from the XML
                ' Schema namespace, and Lax processing validates them only when a matching schema
                ' is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur at least once and takes elements from the
                ' diffgram namespace, which carries the row data and row states.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both fixed attributes let a reader identify the DataSet namespace and the exact
                ' table type this schema describes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoEqtEvtDeclareTrnSelectStatusDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Getting the DataSet schema comes before the duplicate check because the check
                ' compares its serialized bytes with the schemas already in the set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the set already holds a schema for the same
                ' target namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, then compared against
                        ' each candidate serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so its length is reset to zero
                            ' first; leftover bytes from a longer earlier schema would otherwise
                            ' break the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter; schemas of
                            ' different sizes cannot be identical, so no bytes are read for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time until the end or the first
                                ' differing byte; with two 120 byte streams that differ at the
                                ' 40th byte, the loop stops with s1.Position at 40, short of 120.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and the type is returned without adding a
                                ' second copy.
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
                ' Reached when no schema with this target namespace exists or none of them matched
                ' byte for byte; in the second case the set ends up holding two schemas that share
                ' a target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoEqtEvtDeclareTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDeclareTrnRow)
            
            ''' <summary>
            ''' Each private field caches one DataColumn of this table; InitClass assigns it in the
            ''' public constructor and InitVars rebinds it after deserialization, and until then the
            ''' field and its accessor are Nothing.
            ''' </summary>
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnDeclareDate As Global.System.Data.DataColumn
            
            Private columnExecuteDate As Global.System.Data.DataColumn
            
            Private columnRatioType As Global.System.Data.DataColumn
            
            Private columnOldUnit1 As Global.System.Data.DataColumn
            
            Private columnOldUnit2 As Global.System.Data.DataColumn
            
            Private columnNewBonusUnit As Global.System.Data.DataColumn
            
            Private columnNewTotalUnit As Global.System.Data.DataColumn
            
            Private columnRightsCode As Global.System.Data.DataColumn
            
            Private columnRightsName As Global.System.Data.DataColumn
            
            Private columnRightsDesc As Global.System.Data.DataColumn
            
            Private columnExercisePrice As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnDivRate As Global.System.Data.DataColumn
            
            Private columnTEDivRate As Global.System.Data.DataColumn
            
            Private columnOthDivFeeRate As Global.System.Data.DataColumn
            
            Private columnTaxRate As Global.System.Data.DataColumn
            
            Private columnCustodianFeeCC As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnUploaded As Global.System.Data.DataColumn
            
            Private columnRoundOption As Global.System.Data.DataColumn
            
            Private columnRoundDecPoint As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnErrDesc As Global.System.Data.DataColumn
            
            Private columnTBasis As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnReinvestmentPrice As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnSettleCurr As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass so the columns are built on a table that
                ' already has its final name.
                MyBase.New
                Me.TableName = "BoEqtEvtDeclareTrn"
                ' BeginInit and EndInit bracket column creation so the table finishes initializing
                ' only after every column has been added.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the DataSet, so a table that
                ' matches keeps following the DataSet setting instead of fixing its own.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and the table keeps the DataSet's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because the DataSet does
                ' not supply them.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the column fields by name, since InitClass is not run on
                ' this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column, so callers get Nothing if the field was never
                    ' bound by InitClass or InitVars.
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other accessors, this reads only the cached field and does not look
                    ' the column up by name.
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDeclareDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExecuteDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExecuteDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Typed code reaches RatioType through this accessor rather than by column
                    ' name, so a later rename only needs InitClass and InitVars updated.
                    Return Me.columnRatioType
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
