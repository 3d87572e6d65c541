' Defines a typed DataTable of 28 columns describing declared equity events, with their rights,
' rates, counts, status and settlement fields, nested inside the DsProEqtBo DataSet. InitClass
' builds the columns and their string length limits, while InitVars rebinds the column fields by
' name to columns that already exist, which Clone relies on after the base copy. Rows enter
' through the two Add overloads, and the positional value array must follow the column order laid
' out in InitClass. Each row change or deletion passes through the base DataTable handlers first
' and is then re-raised as a typed event when a handler is attached. GetTypedTableSchema describes
' the table for XML schema export and adds the DataSet schema to the supplied set unless a copy
' that compares equal is already there. Option Strict is off, so implicit narrowing conversions
' and late binding compile anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MelbeVel

    Partial Public Class DsProEqtBo
        Inherits DataSet

        Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
            Inherits TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)

            ''' <summary>
            ''' The four typed events wrap the base row events. The override handlers further down
            ''' raise them only when at least one subscriber exists, and each carries the row cast
            ''' to pBoEqtEvtDeclareTrnSelectStatusRow plus the original DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanging As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanged As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleting As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowDeleted As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler

            ''' <summary>
            ''' Adds a row that has already been created. It should come from
            ''' NewpBoEqtEvtDeclareTrnSelectStatusRow on this table, because DataRowCollection.Add
            ''' rejects a row that already belongs to a table. Adding raises the Changing and
            ''' Changed events with action Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Sub AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds, fills and appends a row in one call, then returns it so the caller can keep
            ''' a reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Function AddpBoEqtEvtDeclareTrnSelectStatusRow(ByVal DECLAREID As String, ByVal qStockCode As String, ByVal StockName As String, ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal DeclareDate As Date, ByVal ExecuteDate As Date, ByVal TBasis As Integer, ByVal RIGHTSCODE As String, ByVal RIGHTSNAME As String, ByVal RIGHTSDESC As String, ByVal ExercisePrice As Double, ByVal Ratio As Decimal, ByVal DivRate As Double,
                                                             ByVal TEDivRate As Double, ByVal TaxRate As Double, ByVal Remarks As String, ByVal MSTCOUNT As Integer, ByVal TRNCOUNT As Integer, ByVal DECSTATUS As String, ByVal SELECTDATE As Date, ByVal RoundOption As Integer, ByVal RoundDecPoint As Integer, ByVal MaturityDate As Date, ByVal OthDivFeeRate As Double, ByVal ReinvestmentPrice As Double, ByVal SettleDate As Date, ByVal SettleCurr As String) As pBoEqtEvtDeclareTrnSelectStatusRow

                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row class
                ' succeeds.
                Dim rowpBoEqtEvtDeclareTrnSelectStatusRow As pBoEqtEvtDeclareTrnSelectStatusRow = CType(Me.NewRow, pBoEqtEvtDeclareTrnSelectStatusRow)

                ' The array is positional: element k goes to column k, so this order must match
                ' the Columns.Add order in InitClass exactly. For example, Ratio is the thirteenth
                ' element and lands in the Decimal Ratio column; swapping it with DivRate in
                ' either list would put each value into the other's column.
                Dim columnValuesArray() As Object = New Object() {DECLAREID, qStockCode, StockName, qTrnCode, TrnDesc, DeclareDate, ExecuteDate, TBasis,
                                                                  RIGHTSCODE, RIGHTSNAME, RIGHTSDESC, ExercisePrice, Ratio, DivRate, TEDivRate, TaxRate, Remarks, MSTCOUNT, TRNCOUNT, DECSTATUS, SELECTDATE, RoundOption, RoundDecPoint, MaturityDate, OthDivFeeRate, ReinvestmentPrice, SettleDate, SettleCurr}

                ' Assigning ItemArray converts each value to its column type and checks MaxLength.
                ' An overlong string, such as a three-character qTrnCode, therefore throws here,
                ' before the row is added to Rows.
                rowpBoEqtEvtDeclareTrnSelectStatusRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoEqtEvtDeclareTrnSelectStatusRow)
                Return rowpBoEqtEvtDeclareTrnSelectStatusRow
            End Function

            ''' <summary>
            ''' MyBase.Clone copies the schema into a fresh instance made by CreateInstance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overrides Function Clone() As DataTable
                Dim cln As pBoEqtEvtDeclareTrnSelectStatusDataTable = CType(MyBase.Clone, pBoEqtEvtDeclareTrnSelectStatusDataTable)
                ' InitVars rebinds the column fields by name to the columns the clone actually
                ' holds, so typed accessors on the clone read the clone's own columns.
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' Returning the derived type here lets base operations such as Clone create a
            ''' pBoEqtEvtDeclareTrnSelectStatusDataTable rather than a plain DataTable, which the
            ''' CType in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function CreateInstance() As DataTable
                Return New pBoEqtEvtDeclareTrnSelectStatusDataTable()
            End Function

            ''' <summary>
            ''' Looks up each column by name, so it only works after the columns exist, whether
            ''' built by InitClass or copied in by Clone. A name that is missing leaves the matching
            ''' field Nothing rather than throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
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

            ''' <summary>
            ''' Creates the columns in the order that fixes each column's position in ItemArray and
            ''' in the value array of the Add overload, then sets length limits on the text columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Private Sub InitClass()
                ' Every column uses MappingType.Element, so each value is written as a child
                ' element of its row when the table is serialised to XML.
                Me.columnDECLAREID = New DataColumn("DECLAREID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDECLAREID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnDeclareDate = New DataColumn("DeclareDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDeclareDate)
                Me.columnExecuteDate = New DataColumn("ExecuteDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuteDate)
                Me.columnTBasis = New DataColumn("TBasis", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTBasis)
                Me.columnRIGHTSCODE = New DataColumn("RIGHTSCODE", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRIGHTSCODE)
                Me.columnRIGHTSNAME = New DataColumn("RIGHTSNAME", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRIGHTSNAME)
                Me.columnRIGHTSDESC = New DataColumn("RIGHTSDESC", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRIGHTSDESC)
                Me.columnExercisePrice = New DataColumn("ExercisePrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExercisePrice)
                Me.columnRatio = New DataColumn("Ratio", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnDivRate = New DataColumn("DivRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDivRate)
                Me.columnTEDivRate = New DataColumn("TEDivRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTEDivRate)
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnMSTCOUNT = New DataColumn("MSTCOUNT", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMSTCOUNT)
                Me.columnTRNCOUNT = New DataColumn("TRNCOUNT", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRNCOUNT)
                Me.columnDECSTATUS = New DataColumn("DECSTATUS", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDECSTATUS)
                Me.columnSELECTDATE = New DataColumn("SELECTDATE", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSELECTDATE)
                Me.columnRoundOption = New DataColumn("RoundOption", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundOption)
                Me.columnRoundDecPoint = New DataColumn("RoundDecPoint", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundDecPoint)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnOthDivFeeRate = New DataColumn("OthDivFeeRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOthDivFeeRate)
                Me.columnReinvestmentPrice = New DataColumn("ReinvestmentPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestmentPrice)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleCurr = New DataColumn("SettleCurr", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleCurr)
                ' MaxLength applies only to the String columns; the numeric and Date columns have
                ' no length limit. For example, qTrnCode holds at most 2 characters, and DECSTATUS
                ' and SettleCurr hold at most 3 each.
                Me.columnDECLAREID.MaxLength = 20
                Me.columnqStockCode.MaxLength = 20
                Me.columnStockName.MaxLength = 200
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.MaxLength = 30
                Me.columnRIGHTSCODE.MaxLength = 15
                Me.columnRIGHTSNAME.MaxLength = 50
                Me.columnRIGHTSDESC.MaxLength = 50
                ' This is Int32.MaxValue, so Remarks is effectively unbounded.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnDECSTATUS.MaxLength = 3
                Me.columnSettleCurr.MaxLength = 3
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not part of Rows until it is
            ''' passed to AddpBoEqtEvtDeclareTrnSelectStatusRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function NewpBoEqtEvtDeclareTrnSelectStatusRow() As pBoEqtEvtDeclareTrnSelectStatusRow
                Return CType(Me.NewRow, pBoEqtEvtDeclareTrnSelectStatusRow)
            End Function

            ''' <summary>
            ''' Called by the base NewRow, which is how NewRow and the Add overload receive the
            ''' typed row class that their CType casts require.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pBoEqtEvtDeclareTrnSelectStatusRow(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it allocates
            ''' arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pBoEqtEvtDeclareTrnSelectStatusRow)
            End Function

            ''' <summary>
            ''' Runs after a change is applied to a row, for adds, edits, commits and rollbacks
            ''' alike. The base call first raises the untyped RowChanged event, and then subscribers
            ''' to the typed event receive the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The backing field is Nothing when no handler is attached, and in that case the
                ' event argument object is never built.
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanged(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row, pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Runs before the change is applied. An exception thrown by a handler propagates out
            ''' of the operation and the change does not take effect, so validation belongs in the
            ''' typed Changing event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowChanging(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row, pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Follows a deletion. After a Delete call the row stays in Rows in the Deleted state
            ''' until changes are accepted, so handlers can still reach it but cannot read its
            ''' current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleted(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row, pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before the deletion, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoEqtEvtDeclareTrnSelectStatusRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnSelectStatusRowDeleting(Me, New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(CType(e.Row, pBoEqtEvtDeclareTrnSelectStatusRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove deletes and then detaches the row at once. Unlike calling Delete on the
            ''' row, it leaves no Deleted row behind for a later update to send to the database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub RemovepBoEqtEvtDeclareTrnSelectStatusRow(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Lets XML serialisation describe this table as a standalone type. It returns a
            ''' complex type whose content is any schema element followed by a diffgram element, and
            ''' it makes sure the DataSet schema is present in xs so the type can be resolved.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProEqtBo is created only to obtain its namespace and its serialised
                ' schema.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' processed laxly, which is where an inline schema can appear.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the DataSet diffgram namespace,
                ' which holds the row data. MaxOccurs keeps its default of 1.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and this table's type
                ' name, so a schema reader can tell which typed table the content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoEqtEvtDeclareTrnSelectStatusDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema of the whole DataSet, shared by every table in it, not just
                ' this one.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas under the same target namespace, each one is
                ' compared with this DataSet schema through their serialised bytes. A match
                ' returns early, so the schema is not added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As New System.IO.MemoryStream()
                    Dim s2 As New System.IO.MemoryStream()
                    Try
                        Dim schema As XmlSchema = Nothing
                        ' s1 is written once, while s2 is emptied and rewritten for every
                        ' candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, XmlSchema)
                            ' Truncating s2 to zero first keeps bytes from a longer earlier
                            ' candidate from skewing the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop runs
                            ' only for candidates whose length equals the DataSet schema's.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both positions are rewound because the Write calls left them at
                                ' the end of each stream.
                                s2.Position = 0

                                ' Reads both streams in step, stopping at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 is taken as a match. The Finally block
                                ' still closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' Closing here runs on every exit path, including the early Return and any
                        ' exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or no candidate matched. Adding
                ' the schema lets the wildcard-based type returned below be resolved against the
                ' DataSet definition.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

    End Class

End Namespace
