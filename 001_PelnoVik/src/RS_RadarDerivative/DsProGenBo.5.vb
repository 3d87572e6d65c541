' Defines one typed table of the DsProGenBo dataset, whose rows carry four code strings, a decimal
' face value and three double price figures. InitClass creates the columns and their constraints,
' and InitVars later rebinds the cached column fields by name. New rows come from NewRow, which
' calls NewRowFromBuilder, so every row built by this table is the typed row class that the
' indexer and Add methods cast to. Row change and delete notifications run the base handlers first
' and are then re-raised as typed events. GetTypedTableSchema describes the table as an XML schema
' type and registers the dataset schema in the given set when the comparison does not find it
' already there.
Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits System.Data.TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            ''' <summary>
            ''' Casts the row at the given position to the typed row class. An index outside 0 to
            ''' Rows.Count - 1 throws from the Rows collection, and no range check is done here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckInvalidTran_PriceThresHoldRow
                Get
                    Return CType(Me.Rows(index),sp_CheckInvalidTran_PriceThresHoldRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised from the On* overrides further down, always
            ''' after the matching base method has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowChanging As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowChanged As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowDeleting As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowDeleted As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                ' Rows.Add throws if the row already belongs to a table, so a row can be added
                ' once only.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_CheckInvalidTran_PriceThresHoldRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal Price As Double, ByVal PriceMovement As Double) As sp_CheckInvalidTran_PriceThresHoldRow
                ' The cast succeeds because NewRow builds the row through NewRowFromBuilder, which
                ' returns the typed row class.
                Dim rowsp_CheckInvalidTran_PriceThresHoldRow As sp_CheckInvalidTran_PriceThresHoldRow = CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
                ' Positions must match the column order created in InitClass. For example,
                ' qFundCode goes to index 0 and PriceMovement to index 7. UnitFaceValue is the
                ' only Decimal, and the three prices are Doubles.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qTrnCode, qProductType, UnitFaceValue, TranPrice, Price, PriceMovement}
                rowsp_CheckInvalidTran_PriceThresHoldRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_CheckInvalidTran_PriceThresHoldRow)
                Return rowsp_CheckInvalidTran_PriceThresHoldRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance obtained from
                ' CreateInstance. InitVars then points this class's column fields at the clone's
                ' own columns, so accessors on the clone never reach the source table's columns.
                Dim cln As sp_CheckInvalidTran_PriceThresHoldDataTable = CType(MyBase.Clone,sp_CheckInvalidTran_PriceThresHoldDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base DataTable calls this when it needs a new table of the same type, for
                ' example during Clone, so the copy keeps the typed class.
                Return New sp_CheckInvalidTran_PriceThresHoldDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, and a name that is not in the collection gives
                ' Nothing. The names here must therefore stay identical to those used in
                ' InitClass.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added in a fixed order, and that order defines the ItemArray
                ' positions used by the Add overload that takes field values. Reordering these
                ' lines silently shifts which value lands in which column.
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
                ' All four code columns, plus UnitFaceValue and TranPrice, reject DBNull. Price
                ' and PriceMovement are left nullable. MaxLength caps the strings at 15, 50, 2 and
                ' 3 characters, and assigning a longer string raises an exception. PriceMovement
                ' is marked read-only, so once a row is in the table, changing that value throws.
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
                Me.columnPriceMovement.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_CheckInvalidTran_PriceThresHoldRow() As sp_CheckInvalidTran_PriceThresHoldRow
                ' The new row stays detached and ignores its constraints until it is passed to
                ' Addsp_CheckInvalidTran_PriceThresHoldRow.
                Return CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base table supplies the builder whenever it creates a row, which is what
                ' makes every row of this table the typed class.
                Return New sp_CheckInvalidTran_PriceThresHoldRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it creates arrays of rows, so those arrays
                ' are typed as well.
                Return GetType(sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Subscribers to the typed event see the row after the base processing is
                ' complete. The row is cast to the typed class and passed on with its action, such
                ' as Add or Change.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanged(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, so a typed handler that throws here blocks
                ' the change through the base mechanism.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanging(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this event fires, the row is in the Deleted state, and reading its
                ' current values throws.
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleted(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleting(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                ' Rows.Remove detaches the row completely rather than marking it Deleted, so no
                ' deletion remains in the table to be sent back to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is a sequence of two wildcard elements, and
                ' names the table through two fixed attributes.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema goes. Lax processing validates an element only
                ' when its schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one diffgram element, and MaxOccurs keeps
                ' its default here.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset's Namespace, read from a freshly
                ' constructed DsProGenBo.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CheckInvalidTran_PriceThresHoldDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs unless the byte comparison below decides that
                ' the set already holds it under the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate schema
                        ' is serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears s2 before each candidate, so bytes from a
                            ' previous schema never mix into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates with a different serialized length are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time while the bytes are
                                ' equal. The test on s1.Position comes first, so the loop also
                                ' stops at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema counts as already
                                ' present, and the type is returned without adding anything to xs.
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
                ' Reached when the target namespace is absent from xs or when no candidate was
                ' judged equal. The dataset schema is added, and then the same type object is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
