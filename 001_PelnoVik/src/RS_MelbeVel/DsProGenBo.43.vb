' Defines part of a strongly typed DataSet with two nested tables, one holding a stock code, a
' source number, a pass flag and a message per row, and one with a test-message column. Columns
' are created on construction, and InitVars re-binds the typed column fields by name after the
' table is cloned or deserialized, so the typed accessors point at the live columns. Base
' DataTable row events are re-raised as typed events carrying the typed row. GetTypedTableSchema
' describes the table for XML serialization, and it adds the DataSet schema to the caller's set
' only when no byte-identical schema is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_EodPriceCheckIRSDataTable
            Inherits System.Data.TypedTableBase(Of sp_EodPriceCheckIRSRow)
            
            ''' <summary>
            ''' Returns the field set by InitClass or InitVars, so it is Nothing on an instance
            ''' where neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count, so rows marked Deleted still count until changes are accepted.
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
            ''' The cast succeeds because NewRowFromBuilder makes every row of this type. An index
            ''' outside 0 to Count-1 makes Rows throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckIRSRow
                Get
                    Return CType(Me.Rows(index),sp_EodPriceCheckIRSRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' ItemArray assigns by position, so the four values must follow the column order that
            ''' InitClass adds them in. For example, passing ("ABC", 1, 0, "ok") gives qStockCode
            ''' "ABC", EQTSource 1, PassFlag 0 and Message "ok". A null stock code breaks the
            ''' AllowDBNull rule on that column, and the add then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckIRSRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckIRSRow
                Dim rowsp_EodPriceCheckIRSRow As sp_EodPriceCheckIRSRow = CType(Me.NewRow,sp_EodPriceCheckIRSRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                rowsp_EodPriceCheckIRSRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckIRSRow)
                Return rowsp_EodPriceCheckIRSRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance from CreateInstance, but that
            ''' copy's column fields are still unset. InitVars binds them to the copied columns by
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As sp_EodPriceCheckIRSDataTable = CType(MyBase.Clone,sp_EodPriceCheckIRSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base copy operations call this, so a clone is this typed class and not a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_EodPriceCheckIRSDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name. If a column with that name is absent, the matching
            ''' field becomes Nothing and its typed accessor returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            ''' <summary>
            ''' The order of the Add calls fixes each column's ordinal, and
            ''' Addsp_EodPriceCheckIRSRow depends on that order. The settings afterwards make
            ''' qStockCode required and at most 50 characters, make PassFlag and Message read-only,
            ''' and limit Message to 130 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New System.Data.DataColumn("EQTSource", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New System.Data.DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            ''' <summary>
            ''' The row comes back detached and takes the column defaults. It joins the table only
            ''' when it is passed to Addsp_EodPriceCheckIRSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckIRSRow() As sp_EodPriceCheckIRSRow
                Return CType(Me.NewRow,sp_EodPriceCheckIRSRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow goes through this method, so every row the table creates is the
            ''' typed row class. The casts in Item and in the event overrides depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_EodPriceCheckIRSRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base class the element type it uses when it builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodPriceCheckIRSRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first. The event argument is only built when at least one
            ''' handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckIRSRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowChanged(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, with the same typed row and action as the base
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckIRSRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowChanging(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is marked deleted, so handlers can only read the row through its
            ''' original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckIRSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowDeleted(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's current values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckIRSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckIRSRowDeleting(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection immediately instead of marking it
            ''' Deleted. A later update therefore sees no pending delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The returned complex type allows any number of XML Schema elements followed by one
            ''' diffgram element. It has two fixed attributes, one carrying the DataSet namespace
            ''' and one carrying this table's type name. The DataSet's own schema is added to the
            ''' set as a side effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is made here only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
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
                ' If the set already holds schemas under this target namespace, each one is
                ' compared byte for byte with the DataSet schema. An identical one means the
                ' function returns without adding a duplicate.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once. s1 is then the reference for
                        ' every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 lets one stream be reused for each candidate schema in
                            ' turn.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a quick filter. Schemas of different lengths cannot
                            ' match, so they skip the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams while their bytes agree and stops
                                ' at the first difference or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return for a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not in the set or no candidate matched. Either way
                ' the DataSet schema is added before the type is returned.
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
            Inherits System.Data.TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
            
            Private columnTestMessage As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket the column setup, so constraint and expression
                ' handling are deferred until every column exists.
                MyBase.New
                Me.TableName = "sp_EodZeroPriceCheckPDT"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the source table's name, prefix and minimum capacity. Case sensitivity,
            ''' locale and namespace are copied only when they differ from the source table's
            ''' DataSet, so matching values come from this table's DataSet once it is added to one.
            ''' The source table must belong to a DataSet, because table.DataSet is read without a
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the typed field to the restored column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As System.Data.DataColumn
                Get
                    ' Returns the field as currently bound, which is Nothing until the columns
                    ' have been set up or re-bound.
                    Return Me.columnTestMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The same Rows.Count as the other table, so rows marked Deleted but not yet
                    ' accepted are included.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodZeroPriceCheckPDTRow
                Get
                    ' The cast relies on every row in this table being the typed row class. An
                    ' out-of-range index makes Rows throw.
                    Return CType(Me.Rows(index),sp_EodZeroPriceCheckPDTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each event carries the typed row and the DataRowAction reported by the base change
            ''' notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowChanging As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied, with the same typed row and action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowChanged As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodZeroPriceCheckPDTRowDeleting As sp_EodZeroPriceCheckPDTRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
