' Two strongly typed DataTables nested in the DsProGenBo DataSet: one holds rows of qStockCode,
' EQTSource, PassFlag and Message, the other exposes a TestMessage column. Columns are created
' once by InitClass and held in fields; InitVars rebinds those fields by column name whenever the
' table's columns come from somewhere else, such as Clone or deserialization. Base DataTable row
' notifications are re-raised as typed events carrying typed rows. GetTypedTableSchema supplies
' the XML schema for serialization and adds the DataSet's schema to the caller's set only if no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Collections


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_EodPriceCheckIRSDataTable
        Inherits TypedTableBase(Of sp_EodPriceCheckIRSRow)
        
        ''' <summary>
        ''' Returns the cached PassFlag column held in a field that InitClass sets when the columns
        ''' are built and InitVars resets after cloning; it is Nothing until one of them has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so rows marked Deleted but not yet accepted are still counted;
        ''' Browsable(false) keeps it out of designer property grids.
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
        ''' Zero-based; an index outside 0 to Count-1 makes the Rows indexer throw. The cast holds
        ''' because NewRowFromBuilder makes every row in this table a sp_EodPriceCheckIRSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckIRSRow
            Get
                Return CType(Me.Rows(index),sp_EodPriceCheckIRSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row the caller already built with Newsp_EodPriceCheckIRSRow; adding a row that
        ''' already belongs to a table throws from Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call; the argument order must match the column order
        ''' InitClass creates, because the values are assigned positionally through ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodPriceCheckIRSRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckIRSRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds; the
            ' row stays detached until Rows.Add below.
            Dim rowsp_EodPriceCheckIRSRow As sp_EodPriceCheckIRSRow = CType(Me.NewRow,sp_EodPriceCheckIRSRow)
            ' Positional values: qStockCode lands in column 0, EQTSource in 1, PassFlag in 2 and
            ' Message in 3; a qStockCode longer than 50 characters is rejected by the MaxLength
            ' rule.
            Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
            rowsp_EodPriceCheckIRSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EodPriceCheckIRSRow)
            Return rowsp_EodPriceCheckIRSRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance, but the typed
        ''' column fields of that instance are not pointed at the copied columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_EodPriceCheckIRSDataTable = CType(MyBase.Clone,sp_EodPriceCheckIRSDataTable)
            ' Without this, the clone's column properties would not refer to the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base DataTable operations such as Clone create this derived type instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_EodPriceCheckIRSDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the current Columns collection; a name that is absent
        ''' leaves its field Nothing instead of throwing, so a renamed column shows up later as a
        ''' null column property.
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
        ''' Defines the schema: four columns in a fixed order that Addsp_EodPriceCheckIRSRow depends
        ''' on, with the constraints set after all columns are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnEQTSource = New DataColumn("EQTSource", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage)
            ' qStockCode must hold a value in every row and is limited to 50 characters; EQTSource
            ' has no rule beyond its Short type.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            ' PassFlag and Message are read-only, so code must not try to change them on rows that
            ' are already in the table; Message is also capped at 130 characters.
            Me.columnPassFlag.ReadOnly = true
            Me.columnMessage.ReadOnly = true
            Me.columnMessage.MaxLength = 130
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with the table's schema; it is not in Rows until passed to
        ''' Addsp_EodPriceCheckIRSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodPriceCheckIRSRow() As sp_EodPriceCheckIRSRow
            Return CType(Me.NewRow,sp_EodPriceCheckIRSRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and during loads, so every row this table creates is typed, which the
        ''' casts in Item and the event handlers rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_EodPriceCheckIRSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_EodPriceCheckIRSRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so base RowChanged subscribers are notified before the
        ''' typed event; the event args are only built when a typed handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_EodPriceCheckIRSRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowChanged(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied; an exception thrown by a handler propagates out of
        ''' the change and stops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodPriceCheckIRSRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowChanging(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodPriceCheckIRSRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowDeleted(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodPriceCheckIRSRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckIRSRowDeleting(Me, New sp_EodPriceCheckIRSRowChangeEvent(CType(e.Row,sp_EodPriceCheckIRSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row leaves the table at once and is
        ''' not kept as a Deleted row for a later update, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodPriceCheckIRSRow(ByVal row As sp_EodPriceCheckIRSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the XmlSchemaProvider attribute: returns a complex type with an
        ''' open content model and makes sure the DataSet's schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First wildcard: any number of elements from the XML Schema namespace, including
            ' none, processed laxly.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one diffgram element is required after the schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table type name so a reader
            ' can match the XML to this type.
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
            ' Only when xs already holds schemas for the same target namespace is a comparison
            ' needed; otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write stops bytes left over from a longer
                        ' earlier schema from affecting the length check or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time until the end or the first
                            ' mismatch. Example: with two 500-byte streams that differ at
                            ' zero-based byte 119, both reads advance, s1.Position stops at 120,
                            ' not 500, and that schema is not treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in xs and nothing is added.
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
            ' Reached when xs holds no schema for the namespace or none of the held schemas
            ' matched byte for byte.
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
        Inherits TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
        
        ''' <summary>
        ''' Creates an empty table named sp_EodZeroPriceCheckPDT; the BeginInit and EndInit calls
        ''' put the table in its initializing state while InitClass defines the columns.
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
        ''' Copies table-level settings from an existing table but no columns or rows. It reads
        ''' table.DataSet, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ' source's DataSet, so matching values are left to be inherited from whatever DataSet
            ' this table joins.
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
        ''' Deserialization constructor: the base restores the columns and data from info, then
        ''' InitVars is called, as in Clone for the other table, so the column fields match the
        ''' restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached TestMessage column field; like the other column properties it depends
        ''' on InitClass or InitVars having set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestMessageColumn() As DataColumn
            Get
                Return Me.columnTestMessage
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted and not yet accepted.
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
        ''' Zero-based typed indexer; the cast depends on every row in this table being a
        ''' sp_EodZeroPriceCheckPDTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodZeroPriceCheckPDTRow
            Get
                Return CType(Me.Rows(index),sp_EodZeroPriceCheckPDTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed notification raised before a row change is applied, with the row already cast to
        ''' the typed row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowChanging As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
        ''' <summary>
        ''' Typed notification raised after a row change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowChanged As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
        ''' <summary>
        ''' Typed notification raised before a row is marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowDeleting As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
