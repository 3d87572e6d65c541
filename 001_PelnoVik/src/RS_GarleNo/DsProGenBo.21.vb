' Defines a typed DataTable nested in the DsProGenBo dataset whose rows carry eight columns: four
' required string codes, a required decimal face value and three double price columns. Rows are
' made by NewRow, which the framework routes through NewRowFromBuilder, so every row the table
' creates is a sp_CheckInvalidTran_PriceThresHoldRow and the casts in the indexer and event
' overrides rely on that. InitClass builds the columns and their constraints and stores each one
' in a typed field, while InitVars re-reads those fields by column name for a table whose columns
' already exist, as after Clone. The four row-event overrides run the base handling first and then
' re-raise a typed event. GetTypedTableSchema describes the table for XML serialization and
' registers the dataset schema in the caller's schema set unless a byte-equal copy is already
' there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits System.Data.TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            ''' <summary>
            ''' Casts the untyped row at that position; an index outside 0 to Rows.Count - 1 throws
            ''' from the Rows collection before the cast runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_CheckInvalidTran_PriceThresHoldRow
                Get
                    Return CType(Me.Rows(index),sp_CheckInvalidTran_PriceThresHoldRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the OnRow* overrides further down,
            ''' after the base DataTable handling for the same change has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowChanging As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowChanged As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowDeleting As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowDeleted As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table, such as from
            ''' Newsp_CheckInvalidTran_PriceThresHoldRow; the framework rejects a row that already
            ''' belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CheckInvalidTran_PriceThresHoldRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal Price As Double, ByVal PriceMovement As Double) As sp_CheckInvalidTran_PriceThresHoldRow
                Dim rowsp_CheckInvalidTran_PriceThresHoldRow As sp_CheckInvalidTran_PriceThresHoldRow = CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
                ' Values are placed by position, so this array order must match the order in which
                ' InitClass adds the columns. For example, ("F1", "S1", "BU", "EQ", 100D, 1.5,
                ' 1.4, 0.1) puts "BU" in qTrnCode and 0.1 in PriceMovement. A trade code of "BUY"
                ' would fail the 2-character MaxLength.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qTrnCode, qProductType, UnitFaceValue, TranPrice, Price, PriceMovement}
                ' The framework checks DataColumn.ReadOnly only once a row is in a table, so
                ' PriceMovement can still be set here. A Nothing entry takes the column default,
                ' which is DBNull, and that breaks the not-null rule on the four code columns.
                rowsp_CheckInvalidTran_PriceThresHoldRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_CheckInvalidTran_PriceThresHoldRow)
                Return rowsp_CheckInvalidTran_PriceThresHoldRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the column schema into a new instance obtained from
                ' CreateInstance but leaves the typed column fields empty. InitVars must run
                ' before the clone's typed members are used.
                Dim cln As sp_CheckInvalidTran_PriceThresHoldDataTable = CType(MyBase.Clone,sp_CheckInvalidTran_PriceThresHoldDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Called by the base class whenever it needs a fresh table of the same kind, for
                ' example from Clone, so copies stay typed instead of becoming plain DataTables.
                Return New sp_CheckInvalidTran_PriceThresHoldDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name rather than creating it; a name that is not in the
                ' collection leaves its field as Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnPriceMovement = MyBase.Columns("PriceMovement")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the ordinals that the positional
                ' ItemArray in Addsp_CheckInvalidTran_PriceThresHoldRow depends on.
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTranPrice = New System.Data.DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnPrice = New System.Data.DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnPriceMovement = New System.Data.DataColumn("PriceMovement", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMovement)
                ' Constraints enforced on assignment or add: the four code columns reject DBNull
                ' and cap lengths at 15, 50, 2 and 3 characters, and UnitFaceValue and TranPrice
                ' are required. Price and PriceMovement are the only columns that may hold DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                ' PriceMovement can be filled when a row is built but cannot be changed after the
                ' row joins the table.
                Me.columnPriceMovement.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckInvalidTran_PriceThresHoldRow() As sp_CheckInvalidTran_PriceThresHoldRow
                ' The returned row is detached, so it only appears in Rows after being passed to
                ' Addsp_CheckInvalidTran_PriceThresHoldRow.
                Return CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow and the loading paths build rows through this method, which is why rows
                ' of this table can always be cast to the typed row class.
                Return New sp_CheckInvalidTran_PriceThresHoldRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Gives the framework the row type to use when it creates row arrays for this
                ' table.
                Return GetType(sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base processing goes first; the typed event fires only when at least one handler
                ' is attached, with the same row and action wrapped in the typed event arguments.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_CheckInvalidTran_PriceThresHoldRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanged(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but it runs before the proposed change is
                ' committed to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_CheckInvalidTran_PriceThresHoldRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanging(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_CheckInvalidTran_PriceThresHoldRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleted(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CheckInvalidTran_PriceThresHoldRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleting(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending deletion is left for a later database update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type holds a sequence of two wildcards, an inline XML
                ' Schema part followed by a required diffgram part, plus two fixed attributes
                ' naming the dataset namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the way the schema object model expresses an unbounded
                ' maximum, so any number of schema elements, including none, is accepted.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CheckInvalidTran_PriceThresHoldDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema of a new, empty DsProGenBo, so it depends only on the
                ' dataset's design and not on any loaded data.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas under the same target namespace, each one is
                ' serialized and compared with this one to decide whether adding it again is
                ' needed.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' One buffer is reused for every candidate, so it is truncated before
                            ' each write and only that candidate's bytes are compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates with a different serialized length are skipped without
                            ' reading, for example 1,200 bytes against 1,180.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls run on each pass, so the streams advance
                                ' together. The loop stops at the end of s1 or right after the
                                ' first unequal pair; a mismatch at byte 10 of 1,200 leaves
                                ' Position at 11, so the check below does not return.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the schema set is
                                ' returned to without adding the dataset schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and any exception from writing or reading,
                        ' so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched; only then is the
                ' dataset schema added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
