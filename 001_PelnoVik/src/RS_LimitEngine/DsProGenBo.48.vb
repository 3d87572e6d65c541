' Holds part of a typed DataSet with two strongly typed tables of stored-procedure results. Each
' table forwards the base DataTable row events to its own typed events and supplies an XML schema
' type for serializers through GetTypedTableSchema. The second table also defines its four
' columns, keeps a field per column, and builds typed rows. Rows come from NewRow through
' NewRowFromBuilder, get their values, and then join the table through Rows.Add, which fires the
' changing and changed events. The column fields must be bound by InitClass or InitVars before the
' column properties return anything useful.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.Linq
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodPYTMCheckBNDDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPYTMCheckBNDRow)
            
            ''' <summary>
            ''' The base handler runs first, so plain DataTable RowChanging subscribers see the
            ''' change before typed subscribers. The check on the hidden event field only skips
            ''' building the wrapper when nobody listens. The cast cannot fail, because this table's
            ''' rows are built as the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowChanging(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed RowDeleted event after the base event, with the same null check and
            ''' row cast as OnRowChanging.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowDeleted(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed RowDeleting event after the base event. A handler that throws here
            ''' aborts the delete, as it would for the base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowDeleting(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted, so no pending deletion is left to send back to a database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPYTMCheckBNDRow(ByVal row As sp_EodPYTMCheckBNDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when an XmlSerializer asks for it. The
            ''' type allows any number of elements from the XML Schema namespace (an inline schema),
            ''' followed by exactly one DiffGram element. It also adds the dataset's own schema to
            ''' xs unless an identical copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more schema elements,
                ' which is how unbounded occurrence is expressed through this API.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram
                ' element carrying the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and table type name attributes tell a reader which dataset
                ' namespace and which typed table class the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPYTMCheckBNDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only when no byte-identical schema for the
                ' same target namespace is already present, so repeated calls do not add duplicate
                ' copies.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is written once into s1 and then compared against each
                        ' existing schema in that namespace, each serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 so bytes left from a longer earlier candidate cannot
                            ' remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length are skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams in step. A difference in an earlier byte ends
                                ' the loop with Position still short of Length. For example, with
                                ' two 100-byte schemas that all match, the loop stops at Position
                                ' 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early,
                        ' finishes or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or none matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_EodPriceCheckDCFDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckDCFRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass for a new table, or looked up by name in
            ''' InitVars after deserialization or cloning. The column properties return them, and
            ''' they are Nothing until one of those has run.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnBNDSource As Global.System.Data.DataColumn
            
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnMessage As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named sp_EodPriceCheckDCF. InitClass runs between BeginInit
            ''' and EndInit, so the four columns are added as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodPriceCheckDCF"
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
            ''' The base constructor restores the columns from the serialized data. InitClass does
            ''' not run on this path, so InitVars binds the fields to those restored columns by
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BNDSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBNDSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. It is hidden from property browsers.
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
            ''' Returns the row at the given position, cast to the typed row. An index outside 0 to
            ''' Count minus 1 throws from the Rows indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckDCFRow
                Get
                    Return CType(Me.Rows(index),sp_EodPriceCheckDCFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a row is added or modified. The base DataTable
            ''' RowChanging event has already fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowChanging As sp_EodPriceCheckDCFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the change has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowChanged As sp_EodPriceCheckDCFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowDeleting As sp_EodPriceCheckDCFRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowDeleted As sp_EodPriceCheckDCFRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckDCFRow(ByVal row As sp_EodPriceCheckDCFRow)
                ' The row must be a detached row from this table's NewRow. Adding it fires the
                ' changing and changed events with the Add action.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position, so the parameter order must match the column order
            ''' in InitClass. For example, ("ABC", 1, 0, "ok") gives qStockCode "ABC", BNDSource 1,
            ''' PassFlag 0 and Message "ok". The values are set while the row is still detached,
            ''' before the read-only columns would refuse changes, and only then is it added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckDCFRow(ByVal qStockCode As String, ByVal BNDSource As Integer, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckDCFRow
                Dim rowsp_EodPriceCheckDCFRow As sp_EodPriceCheckDCFRow = CType(Me.NewRow,sp_EodPriceCheckDCFRow)
                ' A Message longer than the column's MaxLength of 130 makes this ItemArray
                ' assignment throw, and the row is never added.
                Dim columnValuesArray() As Object = New Object() {qStockCode, BNDSource, PassFlag, Message}
                rowsp_EodPriceCheckDCFRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckDCFRow)
                Return rowsp_EodPriceCheckDCFRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema into
                ' it. InitVars then rebinds the copy's column fields to its own columns instead of
                ' leaving them as they were set by the copy's constructor.
                Dim cln As sp_EodPriceCheckDCFDataTable = CType(MyBase.Clone,sp_EodPriceCheckDCFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class is what makes Clone and other base-created copies come
                ' back as this table type.
                Return New sp_EodPriceCheckDCFDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBNDSource)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnqStockCode.ReadOnly = true
                ' Strings longer than MaxLength are rejected when assigned. For example, a
                ' 4001-character qStockCode throws, and 4000 characters is accepted.
                Me.columnqStockCode.MaxLength = 4000
                Me.columnBNDSource.ReadOnly = true
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckDCFRow() As sp_EodPriceCheckDCFRow
                ' Returns a detached typed row with this table's columns. It belongs to the table
                ' only after Addsp_EodPriceCheckDCFRow or Rows.Add.
                Return CType(Me.NewRow,sp_EodPriceCheckDCFRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this override, which is how every row of this table is
                ' created as the typed row class.
                Return New sp_EodPriceCheckDCFRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, matching the class
                ' NewRowFromBuilder creates.
                Return GetType(sp_EodPriceCheckDCFRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then typed subscribers get the same row and action.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckDCFRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowChanged(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A typed handler that throws here cancels the pending change, as the base
                ' RowChanging event would.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckDCFRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowChanging(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the completed deletion to typed subscribers after the base event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckDCFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowDeleted(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the pending deletion to typed subscribers after the base event.
                ' Throwing from a handler stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckDCFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowDeleting(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckDCFRow(ByVal row As sp_EodPriceCheckDCFRow)
                ' Removes the row outright rather than marking it Deleted, so no pending delete
                ' remains for later processing.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction as the first table's GetTypedTableSchema, except that
            ''' tableTypeName names this table class. The XmlSchemaProvider attribute on the class
            ''' points an XmlSerializer to this method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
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
                attribute2.FixedValue = "sp_EodPriceCheckDCFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is looked up by target namespace so that a byte-identical
                ' copy already in xs is not added a second time.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is serialized once into s1, and each candidate is
                        ' serialized into s2 in turn for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Empties s2 before each candidate so bytes left from an earlier
                            ' candidate cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares byte by byte while bytes remain. A difference in an
                                ' earlier byte stops the loop with Position short of Length, so
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' All bytes compared equal, so the existing schema is kept and xs
                                ' is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early return
                        ' of a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with that target namespace exists or none matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
