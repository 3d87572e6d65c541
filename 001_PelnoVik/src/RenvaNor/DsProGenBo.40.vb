' Defines two typed result tables nested in the DsProGenBo DataSet: one with stock code, source,
' pass-flag and message columns, and one with a test-message column. InitClass creates the columns
' and caches each one in a field. InitVars finds the same columns again by name after cloning or
' deserialization, so the typed column properties keep working. The row-event overrides pass base
' DataTable notifications on as typed events. GetTypedTableSchema supplies the XML schema for
' serialization and adds the DataSet's schema to the caller's set only when no identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodPriceCheckIRSDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckIRSRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    ' Returns the field that InitClass or InitVars set; it stays Nothing on an
                    ' instance where neither has run.
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this count from designer property grids; the value is simply
            ''' the live row count, including rows marked deleted but not yet accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckIRSRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table
                    ' the typed row class; an index outside 0 to Count-1 throws from the Rows
                    ' indexer.
                    Return CType(Me.Rows(index),sp_EodPriceCheckIRSRow)
                End Get
            End Property
            
            
            
            
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
                ' Adds a row built earlier, typically from Newsp_EodPriceCheckIRSRow; a row that
                ' already belongs to a table cannot be added again.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckIRSRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckIRSRow
                ' NewRow returns a detached row that is not yet in Rows, so values can be set
                ' before the table validates and stores it.
                Dim rowsp_EodPriceCheckIRSRow As sp_EodPriceCheckIRSRow = CType(Me.NewRow,sp_EodPriceCheckIRSRow)
                ' The array order must match the order in which InitClass adds the columns:
                ' qStockCode, EQTSource, PassFlag, Message. Swapping two arguments puts a value in
                ' the wrong column or fails the type conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                rowsp_EodPriceCheckIRSRow.ItemArray = columnValuesArray
                ' Constraints are checked when the row is added, so a missing qStockCode fails
                ' here, because InitClass marks that column as not allowing DBNull.
                Me.Rows.Add(rowsp_EodPriceCheckIRSRow)
                Return rowsp_EodPriceCheckIRSRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema, but
                ' it does not fill this class's cached column fields.
                Dim cln As sp_EodPriceCheckIRSDataTable = CType(MyBase.Clone,sp_EodPriceCheckIRSDataTable)
                ' Without this call, every typed column property on the clone would return Nothing
                ' even though the columns exist.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding this lets base operations such as Clone and Copy create this typed
                ' class instead of a plain DataTable.
                Return New sp_EodPriceCheckIRSDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name; the names must match those used in InitClass, or
                ' the field becomes Nothing and the typed accessors break without an error.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls sets the column ordinals that the ItemArray
                ' assignment in Addsp_EodPriceCheckIRSRow depends on.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New DataColumn("EQTSource", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode is the only column that rejects DBNull, and it accepts strings of at
                ' most 50 characters; a longer value is rejected when it is assigned.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' PassFlag and Message are read-only, so they cannot be edited once a row is in
                ' the table. Message also allows at most 130 characters.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckIRSRow() As sp_EodPriceCheckIRSRow
                ' Returns a detached typed row whose defaults come from the column definitions; it
                ' joins the table only when passed to Addsp_EodPriceCheckIRSRow.
                Return CType(Me.NewRow,sp_EodPriceCheckIRSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every row it creates, including rows loaded by
                ' Fill or ReadXml, so every row in Rows is of the typed row class.
                Return New sp_EodPriceCheckIRSRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to expect when it builds arrays of rows.
                Return GetType(sp_EodPriceCheckIRSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing field skips building the typed event arguments when
                ' nobody has subscribed.
                If (Not (Me.sp_EodPriceCheckIRSRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowChanged(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckIRSRowChangingEvent) Is Nothing) Then
                    ' Raised before the change is committed, so a handler that throws here cancels
                    ' the pending change.
                    RaiseEvent sp_EodPriceCheckIRSRowChanging(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckIRSRowDeletedEvent) Is Nothing) Then
                    ' By the time this event is raised the row is in the deleted state, so most
                    ' reads of its current column values throw.
                    RaiseEvent sp_EodPriceCheckIRSRowDeleted(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckIRSRowDeletingEvent) Is Nothing) Then
                    ' Raised before the deletion, while the row's values can still be read.
                    RaiseEvent sp_EodPriceCheckIRSRowDeleting(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no pending delete
                ' is left for a data adapter to send back to the database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any XML Schema element (zero or more)
                ' followed by one diffgram element. Two fixed attributes record the DataSet
                ' namespace and this table's type name, so a reader can rebuild the typed table.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Only MinOccurs is set for the diffgram element, so it keeps the default maximum
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckIRSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's own schema must be in the caller's set for the type above to
                ' resolve, but adding a duplicate for the same target namespace would clash.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are serialized to memory streams and compared byte for
                        ' byte. A match counts only if the written output is identical, not merely
                        ' equivalent.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears the previous candidate's bytes, so each
                            ' candidate is compared on its own.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop runs
                            ' only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams. The loop stops either at the end
                                ' of s1 or just after the first differing byte. For example, with
                                ' two 100-byte streams that differ at byte 40, s1.Position stops
                                ' at 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding another. In the example above, 41 is not 100, so the next
                                ' candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return too, so both streams are
                        ' closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte; the
                ' DataSet schema is then added so the returned type can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodZeroPriceCheckPDTDataTable
            Inherits TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
            
            ''' <summary>
            ''' Cached reference to the TestMessage column; it is set by InitClass or InitVars and
            ''' returned by TestMessageColumn.
            ''' </summary>
            Private columnTestMessage As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built. BeginInit and EndInit
                ' bracket InitClass, so the column setup is treated as one initialization step.
                Me.TableName = "sp_EodZeroPriceCheckPDT"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table-level settings from an existing table, but no columns or rows.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise this table keeps inheriting the
                ' setting. Locales are compared by their string form.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and data from the serialized stream, but
                ' it does not fill the cached column fields.
                MyBase.New(info, context)
                ' InitVars reconnects the cached column fields to the restored columns by name;
                ' skipping it leaves TestMessageColumn returning Nothing.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, the same way as the other table's Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodZeroPriceCheckPDTRow
                Get
                    ' Depends on NewRowFromBuilder producing the typed row class for this table;
                    ' an index outside the range throws from the Rows indexer.
                    Return CType(Me.Rows(index),sp_EodZeroPriceCheckPDTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry the row as its typed class, so handlers need no cast; each
            ''' backing field stays Nothing until a handler subscribes.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowChanging As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowChanged As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowDeleting As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
