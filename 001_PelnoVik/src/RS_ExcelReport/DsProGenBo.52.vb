' Defines part of a typed DataSet with two nested tables, each holding strongly typed rows built
' over the base DataTable. sp_EodPriceCheckDLNDataTable creates its four columns in InitClass and
' keeps them in fields; InitVars rebinds those fields by column name after Clone. Rows are made
' through NewRow, which reaches NewRowFromBuilder, so every row the table creates is an
' sp_EodPriceCheckDLNRow and the typed indexer and events can cast it safely. GetTypedTableSchema
' gives XML serialization a schema type that refers to the owning DataSet's schema, which is added
' to the schema set only once. LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable shows its
' constructors, column accessors, row count, indexer and events.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_EodPriceCheckDLNDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckDLNRow)
            
            ''' <summary>
            ''' Returns the row at a zero-based position, cast to the typed row class; an index
            ''' outside 0 to Count - 1 makes the Rows collection throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckDLNRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row this table creates
                    ' an sp_EodPriceCheckDLNRow.
                    Return CType(Me.Rows(index),sp_EodPriceCheckDLNRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Attaches a row that already exists; Rows.Add rejects a row that already belongs to a
            ''' table, so pass a fresh row from Newsp_EodPriceCheckDLNRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckDLNRow(ByVal row As sp_EodPriceCheckDLNRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills all four columns at once, attaches it and returns it so the
            ''' caller can keep using the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckDLNRow(ByVal qStockCode As String, ByVal BNDSource As Integer, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckDLNRow
                Dim rowsp_EodPriceCheckDLNRow As sp_EodPriceCheckDLNRow = CType(Me.NewRow,sp_EodPriceCheckDLNRow)
                ' The array order must match the column order set in InitClass, qStockCode,
                ' BNDSource, PassFlag, Message; for example ("A1", 2, 1, "ok") puts 2 in BNDSource
                ' and 1 in PassFlag.
                Dim columnValuesArray() As Object = New Object() {qStockCode, BNDSource, PassFlag, Message}
                ' Values are assigned while the row is still detached, so a Message longer than
                ' 130 characters or a qStockCode longer than 50 fails here, before the row is
                ' added.
                rowsp_EodPriceCheckDLNRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckDLNRow)
                Return rowsp_EodPriceCheckDLNRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance from CreateInstance, but the
            ''' column fields of that instance are still unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_EodPriceCheckDLNDataTable = CType(MyBase.Clone,sp_EodPriceCheckDLNDataTable)
                ' Without this step the clone's typed column fields would stay empty and its typed
                ' accessors would not work.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a fresh table, so copies keep this typed
            ''' class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_EodPriceCheckDLNDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the column fields to the existing columns by name; the names must match those
            ''' created in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a brand-new table: four columns in a fixed order, then their
            ''' constraints. Only qStockCode must be non-null, and it is capped at 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnBNDSource = New DataColumn("BNDSource", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBNDSource)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' BNDSource, PassFlag and Message are marked read-only, so code should not expect
                ' to edit them on rows that are already attached.
                Me.columnBNDSource.ReadOnly = true
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckDLNRow() As sp_EodPriceCheckDLNRow
                Return CType(Me.NewRow,sp_EodPriceCheckDLNRow)
            End Function
            
            ''' <summary>
            ''' Every row the table creates, including rows loaded from data, passes through here,
            ''' which keeps every row typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EodPriceCheckDLNRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodPriceCheckDLNRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, then raises the typed event only when handlers are
            ''' attached, wrapping the row and its action in the typed event argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckDLNRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowChanged(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, after the base handling, so a handler sees the
            ''' row in its state before the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckDLNRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowChanging(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a delete; the row is marked deleted but still wrapped and passed to
            ''' handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckDLNRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowDeleted(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete takes effect, with the same typed wrapping as the other row
            ''' events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckDLNRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowDeleting(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, unlike marking it deleted,
            ''' so no deleted row is left to track.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckDLNRow(ByVal row As sp_EodPriceCheckDLNRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table to XML serialization as a complex type with two wildcard
            ''' elements and two fixed attributes. It also makes sure the owning DataSet's schema is
            ''' present in xs, adding it only when no byte-identical schema with the same target
            ''' namespace is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero or more elements from the XML Schema namespace, validated
                ' loosely, which allows an inline schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one element from the diffgram namespace, also
                ' validated loosely, which carries the table's data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes tell a reader which DataSet
                ' namespace and table class the type stands for.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckDLNDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a duplicate
                ' check needed.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once; each candidate schema is then
                        ' written into s2, which is cleared first.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first test, so only same-length schemas are
                            ' compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte that differs or when s1 is used
                                ' up; reaching the end of s1 means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the type is
                                    ' returned without adding a duplicate.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, or when the namespace was not
                ' present at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Inherits TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            
            ''' <summary>
            ''' The column fields are read by the column accessor properties and must point at this
            ''' table's own columns.
            ''' </summary>
            Private columnqCPCode As DataColumn
            
            Private columnCPName As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit wrap InitClass, so the column setup is finished as one step
            ''' before the table is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not columns or rows. Case
            ''' sensitivity, locale and namespace are copied only when they differ from the source
            ''' DataSet's values, so values it inherits stay inherited.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from serialized data, and then InitVars
            ''' rebinds the column fields to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked deleted but not yet accepted; it is
            ''' hidden from design-time property browsing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Same cast as in the other table; an index outside 0 to Count - 1 makes Rows throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, whose handlers receive this table's typed
            ''' row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
