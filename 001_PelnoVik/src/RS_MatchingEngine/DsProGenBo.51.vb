' Partial code for a typed DataSet that defines two strongly typed tables. The first table holds
' rows with a required string of up to 50 characters, a Short, and a read-only Integer and
' read-only string of up to 130 characters. InitClass builds the columns, and InitVars re-reads
' them by name after Clone or deserialization so the cached column fields match what the table
' actually holds. Base row-change notifications are forwarded as typed events carrying the typed
' row. GetTypedTableSchema supplies the XML schema used for serialization and adds the DataSet
' schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodPriceCheckIRSDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckIRSRow)
            
            ''' <summary>
            ''' Returns the field cached by InitClass or InitVars, so it points at a column in this
            ''' table's Columns only after one of those has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Same caching as PassFlagColumn, but for the Message column with its 130-character
            ''' limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count, so it includes rows marked Deleted that are not yet accepted.
            ''' Browsable(false) hides it from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast succeeds because NewRowFromBuilder makes every row of this table a
            ''' sp_EodPriceCheckIRSRow. An index outside 0 to Count-1 throws from the Rows
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckIRSRow
                Get
                    Return CType(Me.Rows(index),sp_EodPriceCheckIRSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row previously created by Newsp_EodPriceCheckIRSRow. Rows.Add rejects a row
            ''' that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in a single call, and returns it so the caller can
            ''' keep a reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckIRSRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckIRSRow
                Dim rowsp_EodPriceCheckIRSRow As sp_EodPriceCheckIRSRow = CType(Me.NewRow,sp_EodPriceCheckIRSRow)
                ' Array positions must follow the column order set in InitClass (qStockCode,
                ' EQTSource, PassFlag, Message), because ItemArray assigns values by index. A
                ' qStockCode longer than 50 characters breaks MaxLength, and Nothing leaves it
                ' null, which the AllowDBNull rule rejects.
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                rowsp_EodPriceCheckIRSRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckIRSRow)
                Return rowsp_EodPriceCheckIRSRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_EodPriceCheckIRSDataTable = CType(MyBase.Clone,sp_EodPriceCheckIRSDataTable)
                ' Rebinds the clone's cached column fields to the clone's own columns. Without
                ' this, its typed accessors would not refer to columns that the clone holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and copy routines produce this typed subclass instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_EodPriceCheckIRSDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A missing name leaves the field Nothing rather than
            ''' throwing, so a schema loaded without a column shows up later as a null column
            ''' accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a new table. The order of the Columns.Add calls fixes the
            ''' index order relied on by the ItemArray overload of Addsp_EodPriceCheckIRSRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode is the only column here that refuses null; EQTSource, PassFlag and
                ' Message accept DBNull.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' Marking PassFlag and Message read-only stops callers from editing these values
                ' on rows already in the table.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has the table's schema but is not yet in Rows. Pass it
            ''' to Addsp_EodPriceCheckIRSRow to store it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckIRSRow() As sp_EodPriceCheckIRSRow
                Return CType(Me.NewRow,sp_EodPriceCheckIRSRow)
            End Function
            
            ''' <summary>
            ''' Called by the base table whenever it creates a row, which is why every cast to
            ''' sp_EodPriceCheckIRSRow in this class succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodPriceCheckIRSRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it allocates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodPriceCheckIRSRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the untyped RowChanged event fires before the typed one. The
            ''' Nothing check skips building event arguments when no handler is attached; the other
            ''' three overrides below follow the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckIRSRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowChanged(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckIRSRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowChanging(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckIRSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowDeleted(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckIRSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowDeleting(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row outright instead of leaving it marked Deleted, so a later
            ''' adapter update will not see it as a deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that XmlSerializer asks for through XmlSchemaProvider.
            ''' The type allows any number of XSD-namespace elements followed by one diffgram
            ''' element, and carries fixed attributes naming the DataSet namespace and this table's
            ''' type name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckIRSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas under the same target namespace, each one is
                ' serialized and compared byte for byte with this DataSet's schema, so an
                ' identical schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 reuses one buffer for every candidate, so bytes from a
                            ' longer earlier schema cannot linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped without
                            ' comparing bytes. For example, a 900-byte candidate is never compared
                            ' against a 1000-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of differing bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding dsSchema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal path, so both memory
                        ' streams are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched. Adding the schema
                ' lets the returned type resolve against the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodZeroPriceCheckPDTDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
            
            ''' <summary>
            ''' TableName is set before InitClass runs. BeginInit and EndInit bracket column
            ''' creation so initialization completes as a single step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodZeroPriceCheckPDT"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, but not columns, from an existing table. CaseSensitive,
            ''' Locale and Namespace are copied only when they differ from the owning DataSet's, so
            ''' matching values keep following the DataSet. The table must belong to a DataSet,
            ''' because table.DataSet is read directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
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
            ''' Deserialization constructor. The base restores the columns and data from info, and
            ''' InitClass is not run, so InitVars must bind the cached column fields to the restored
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field cached for TestMessage, which is valid only after InitClass or
            ''' InitVars has bound it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer. An index outside 0 to Count-1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodZeroPriceCheckPDTRow
                Get
                    Return CType(Me.Rows(index),sp_EodZeroPriceCheckPDTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events whose arguments carry the row as sp_EodZeroPriceCheckPDTRow, so
            ''' handlers need no cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowChanging As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowChanged As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowDeleting As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
