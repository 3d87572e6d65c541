' Declares part of a typed DataSet holding two strongly typed tables of per-fund totals: one with
' qFundCode, TotFaceValue and TotCostFC, and a second that also has a HistoryDate column. Each
' table builds its columns in InitClass and keeps them in fields through InitVars. InitVars has to
' run again after cloning or deserialization, because those paths rebuild the columns without
' setting the fields. Typed rows come only from NewRowFromBuilder, and base DataTable row events
' are passed on as typed events. GetTypedTableSchema gives XML serialization a schema and adds the
' DataSet's own schema to the caller's schema set only when a matching copy is not already there.
Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetTotFVByFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTotFVByFundRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetTotFVByFundRow(ByVal row As pGetTotFVByFundRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetTotFVByFundRow(ByVal qFundCode As String, ByVal TotFaceValue As Decimal, ByVal TotCostFC As Decimal) As pGetTotFVByFundRow
                Dim rowpGetTotFVByFundRow As pGetTotFVByFundRow = CType(Me.NewRow,pGetTotFVByFundRow)
                ' The array order must match the column order set in InitClass: qFundCode, then
                ' TotFaceValue, then TotCostFC.
                Dim columnValuesArray() As Object = New Object() {qFundCode, TotFaceValue, TotCostFC}
                ' Values are set on the detached row before Rows.Add, so the read-only totals can
                ' still be written and constraints such as the non-null qFundCode are checked on
                ' Add.
                rowpGetTotFVByFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpGetTotFVByFundRow)
                Return rowpGetTotFVByFundRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema through CreateInstance but not this class's
                ' column fields, so InitVars looks them up again by name; without it every column
                ' field of the clone would be Nothing.
                Dim cln As pGetTotFVByFundDataTable = CType(MyBase.Clone,pGetTotFVByFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base Clone and Copy so that the copy is this typed class rather
                ' than a plain DataTable.
                Return New pGetTotFVByFundDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up existing columns by name. The string indexer returns Nothing for an
                ' unknown name, so a renamed column would leave its field empty rather than throw
                ' here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
                Me.columnTotCostFC = MyBase.Columns("TotCostFC")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of its row in
                ' XML.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTotFaceValue = New Global.System.Data.DataColumn("TotFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotFaceValue)
                Me.columnTotCostFC = New Global.System.Data.DataColumn("TotCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotCostFC)
                ' A row with no fund code is rejected. With MaxLength 15, a 16-character code
                ' raises ArgumentException when it is assigned.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' Once a row has been added, assigning either total raises ReadOnlyException;
                ' values can only be set while the row is detached.
                Me.columnTotFaceValue.ReadOnly = true
                Me.columnTotCostFC.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetTotFVByFundRow() As pGetTotFVByFundRow
                ' Returns a detached row of the typed class. It belongs to no collection until it
                ' is passed to AddpGetTotFVByFundRow.
                Return CType(Me.NewRow,pGetTotFVByFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why every row in the table is a
                ' pGetTotFVByFundRow and why the casts in the event overrides hold.
                Return New pGetTotFVByFundRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(pGetTotFVByFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first, then the typed event, but only when something has
                ' subscribed to it. The cast relies on NewRowFromBuilder being the sole source of
                ' rows.
                MyBase.OnRowChanged(e)
                If (Not (Me.pGetTotFVByFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowChanged(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetTotFVByFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowChanging(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked deleted; the row stays in Rows in the Deleted
                ' state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetTotFVByFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowDeleted(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion; as with changing, an exception from a handler cancels
                ' it.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pGetTotFVByFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pGetTotFVByFundRowDeleting(Me, New pGetTotFVByFundRowChangeEvent(CType(e.Row,pGetTotFVByFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetTotFVByFundRow(ByVal row As pGetTotFVByFundRow)
                ' Remove detaches the row outright. Unlike Delete, it leaves no Deleted row behind
                ' for later change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Schema provider for XML serialization. It returns a complex type with a sequence
                ' of any number of XML Schema elements, then one required diffgram element, plus
                ' fixed attributes naming the DataSet namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs is how XmlSchemaAny expresses "unbounded".
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required. MaxOccurs is left at its
                ' default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Uses a fresh DsProGenBo only to read its namespace and, further down, its
                ' serializable schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetTotFVByFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the DataSet's target namespace, each one
                ' is written out and compared with this DataSet's schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is rewritten
                        ' into s2 on every pass of the loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream serve every candidate without leftover
                            ' bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without any byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step. The loop stops at the end of s1 or
                                ' at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and the schema set is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched; the DataSet
                ' schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTotFVByFundByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTotFVByFundByDateRow)
            
            ''' <summary>
            ''' The table name is set before the columns are built. BeginInit and EndInit bracket
            ''' InitClass so the table is marked as initializing until all columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetTotFVByFundByDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text. Two cultures with the same name
                ' count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, so only
                ' InitVars is needed to rebind the column fields.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field cached by InitVars. This and the other column properties
                    ' are Nothing until InitVars has run.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also includes rows in the Deleted state that have not yet been
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundByDateRow
                Get
                    ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException from the
                    ' Rows indexer.
                    Return CType(Me.Rows(index),pGetTotFVByFundByDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of DataTable's RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events for this table's rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowChanging As pGetTotFVByFundByDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowChanged As pGetTotFVByFundByDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowDeleting As pGetTotFVByFundByDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundByDateRowDeleted As pGetTotFVByFundByDateRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetTotFVByFundByDateRow(ByVal row As pGetTotFVByFundByDateRow)
                ' As with the first table, the row must come from this table and must not already
                ' be in it, or DataRowCollection.Add throws.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
