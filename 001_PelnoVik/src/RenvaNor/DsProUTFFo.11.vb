' Defines two typed ADO.NET tables nested in the DsProUTFFo DataSet: one with a single read-only
' Msg text column, and one with seven columns keyed by the string qUTFTrnID. Rows are created
' through NewRow, which routes through NewRowFromBuilder to produce typed rows, then filled by
' position through ItemArray and added to Rows. Each row-change override first lets DataTable do
' its own work and then re-raises the change as a typed event carrying the typed row and action.
' Clone, CreateInstance and the serialization constructor rebuild the table, and InitVars must
' then rebind the cached column fields by name. GetTypedTableSchema builds the XML schema type
' used when the table is serialized and registers the DataSet schema in the caller's set at most
' once per identical content.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spAutoCreateMaturedFundOPOrderDataTable
            Inherits Global.System.Data.TypedTableBase(Of spAutoCreateMaturedFundOPOrderRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted only after DataTable has finished the delete, so handlers
            ''' see the row in the Deleted state, where current values can no longer be read and
            ''' only the Original version is available.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoCreateMaturedFundOPOrderRowDeleted As spAutoCreateMaturedFundOPOrderRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that has no table yet; it should come from
            ''' NewspAutoCreateMaturedFundOPOrderRow on this same table, because
            ''' DataRowCollection.Add rejects a row that belongs to another table or is already in
            ''' this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspAutoCreateMaturedFundOPOrderRow(ByVal row As spAutoCreateMaturedFundOPOrderRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, and returns it so the caller can keep
            ''' using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspAutoCreateMaturedFundOPOrderRow(ByVal Msg As String) As spAutoCreateMaturedFundOPOrderRow
                ' NewRow returns the typed row because NewRowFromBuilder is overridden, so this
                ' cast holds for rows made by this table.
                Dim rowspAutoCreateMaturedFundOPOrderRow As spAutoCreateMaturedFundOPOrderRow = CType(Me.NewRow,spAutoCreateMaturedFundOPOrderRow)
                ' Values are matched to columns by position, so this array must follow the column
                ' order set up in InitClass; here Msg is the only column.
                Dim columnValuesArray() As Object = New Object() {Msg}
                ' The value is set while the row is still detached, so the row enters the table
                ' already filled and Rows.Add raises a single Add change.
                rowspAutoCreateMaturedFundOPOrderRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspAutoCreateMaturedFundOPOrderRow)
                Return rowspAutoCreateMaturedFundOPOrderRow
            End Function
            
            ''' <summary>
            ''' DataTable.Clone copies the structure through CreateInstance but not the rows. The
            ''' clone's column objects are new, so InitVars must run on it; if it did not, its
            ''' cached column fields would stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spAutoCreateMaturedFundOPOrderDataTable = CType(MyBase.Clone,spAutoCreateMaturedFundOPOrderDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh instance, for example in Clone or Copy,
            ''' so the copy keeps the typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spAutoCreateMaturedFundOPOrderDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads the cached column field from the Columns collection by name. It is used
            ''' after the columns were created elsewhere (clone, deserialization); if no column
            ''' named Msg exists, the name lookup yields Nothing and the field becomes Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMsg = MyBase.Columns("Msg")
            End Sub
            
            ''' <summary>
            ''' Builds the table's structure from scratch; the field is set before the column is
            ''' added so that MsgColumn and InitVars refer to the same object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMsg = New Global.System.Data.DataColumn("Msg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                ' Once a row is part of the table its Msg value cannot be changed; the value has
                ' to be given when the row is built, as AddspAutoCreateMaturedFundOPOrderRow does.
                Me.columnMsg.ReadOnly = true
                ' Strings longer than 45 characters are rejected when assigned to Msg.
                Me.columnMsg.MaxLength = 45
            End Sub
            
            ''' <summary>
            ''' Gives a detached typed row with the table's defaults; it is not part of Rows until
            ''' it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspAutoCreateMaturedFundOPOrderRow() As spAutoCreateMaturedFundOPOrderRow
                Return CType(Me.NewRow,spAutoCreateMaturedFundOPOrderRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every new row, including rows created while loading or
            ''' merging, which is why every row in Rows can be cast to the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spAutoCreateMaturedFundOPOrderRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class this table uses, so that internal row arrays are
            ''' created with that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spAutoCreateMaturedFundOPOrderRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so DataTable's own RowChanged event and bookkeeping run
            ''' before the typed event. The check on the backing field skips building event
            ''' arguments when nothing is subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spAutoCreateMaturedFundOPOrderRowChangedEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundOPOrderRowChanged(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; a handler that throws here stops the change,
            ''' because the exception propagates out of the operation that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spAutoCreateMaturedFundOPOrderRowChangingEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundOPOrderRowChanging(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the row is marked deleted; handlers must read its values through
            ''' DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spAutoCreateMaturedFundOPOrderRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundOPOrderRowDeleted(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, so handlers can still read its current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spAutoCreateMaturedFundOPOrderRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spAutoCreateMaturedFundOPOrderRowDeleting(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove deletes and commits at once, so the row is detached and no
            ''' Deleted state is kept for a later update; the row must belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespAutoCreateMaturedFundOPOrderRow(ByVal row As spAutoCreateMaturedFundOPOrderRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProvider as the source of the table's XML schema type. It returns
            ''' a complex type holding an open sequence, and makes sure the full DataSet schema is
            ''' present in xs without adding an identical copy twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' First wildcard: any number of elements, including none, from the XML Schema
                ' namespace, validated loosely (Lax).
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: one required element from the DataSet diffgram namespace;
                ' MaxOccurs is left at its default.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader of the schema match the type back to this
                ' DataSet's namespace and this table class name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spAutoCreateMaturedFundOPOrderDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a duplicate
                ' check needed; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, then each schema already in xs
                        ' for that namespace is written to s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied and reused for each candidate instead of allocating a
                            ' new stream per schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; for example a 1200-byte s1
                            ' against a 1180-byte candidate is skipped without reading any byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop body is intended: the condition itself reads one
                                ' byte from each stream and advances both in step, stopping at the
                                ' end of s1 or at the first differing pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding the schema to xs again.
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
                ' Reached when no schema in xs for this namespace matched, or none existed yet.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFExecuteModuleDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFExecuteModuleRow)
            
            ''' <summary>
            ''' Column fields are cached so the typed accessors avoid name lookups; InitClass or
            ''' InitVars must fill them before any accessor is used.
            ''' </summary>
            Private columnqUTFTrnID As Global.System.Data.DataColumn
            
            Private columnqUploadID As Global.System.Data.DataColumn
            
            Private columnMsg As Global.System.Data.DataColumn
            
            Private columnErrMsg As Global.System.Data.DataColumn
            
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqEventID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor for an empty table. InitClass runs between BeginInit and EndInit
            ''' so the columns and the primary key constraint are built as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUTFExecuteModule"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Takes only table-level settings from an existing table; no columns or rows are
            ''' copied. The source table must belong to a DataSet, since its DataSet is read here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value; otherwise they are left unset so this table keeps taking
                ' them from the DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name; for example a table on "fr-FR" inside a
                ' DataSet on "en-US" gets fr-FR copied.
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
            ''' The base constructor rebuilds the columns from the serialized data, so InitVars only
            ''' has to rebind the cached fields by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrMsg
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
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventID
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers' property grids; it is the number of rows in Rows, including
            ''' rows marked deleted but not yet committed.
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
            ''' Typed access by position; an index outside 0 to Count - 1 throws from the underlying
            ''' row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFExecuteModuleRow
                Get
                    Return CType(Me.Rows(index),spUTFExecuteModuleRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events mirror the DataTable row events; the overrides that raise them, as
            ''' shown for the other table, carry the typed row and the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowChanging As spUTFExecuteModuleRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowChanged As spUTFExecuteModuleRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowDeleting As spUTFExecuteModuleRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowDeleted As spUTFExecuteModuleRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUTFExecuteModuleRow(ByVal row As spUTFExecuteModuleRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Parameter order must match the column order in InitClass, because the values are
            ''' passed by position through ItemArray. qUTFTrnID must be non-null and not already
            ''' present, or adding the row fails on the primary key constraint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUTFExecuteModuleRow(ByVal qUTFTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String, ByVal qEventID As String) As spUTFExecuteModuleRow
                Dim rowspUTFExecuteModuleRow As spUTFExecuteModuleRow = CType(Me.NewRow,spUTFExecuteModuleRow)
                ' PassFlag is boxed as Integer to fit its Integer column; each string longer than
                ' its column's MaxLength is rejected when ItemArray is set.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID, qEventID}
                rowspUTFExecuteModuleRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUTFExecuteModuleRow)
                Return rowspUTFExecuteModuleRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass makes qUTFTrnID the primary key. It returns
            ''' Nothing when no row has that key; for example, looking up a key that was never added
            ''' gives Nothing, not an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFExecuteModuleRow
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFExecuteModuleRow)
            End Function
            
            ''' <summary>
            ''' Same pattern as the other table: after the structural copy, InitVars binds all seven
            ''' cached fields to the clone's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spUTFExecuteModuleDataTable = CType(MyBase.Clone,spUTFExecuteModuleDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spUTFExecuteModuleDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by exact column name; a column missing from Columns leaves its field
            ''' Nothing and its typed accessor returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEventID = MyBase.Columns("qEventID")
            End Sub
            
            ''' <summary>
            ''' Columns are added in the order that AddspUTFExecuteModuleRow relies on for
            ''' ItemArray: qUTFTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID, qEventID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUploadID = New Global.System.Data.DataColumn("qUploadID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New Global.System.Data.DataColumn("Msg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New Global.System.Data.DataColumn("ErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEventID = New Global.System.Data.DataColumn("qEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                ' The True argument marks this unique constraint as the primary key, so the
                ' table's PrimaryKey becomes qUTFTrnID and Rows.Find can search by it.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID}, true))
                ' Together with uniqueness this means each row needs a distinct, non-null
                ' qUTFTrnID of at most 19 characters.
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.Unique = true
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' A MaxLength of Integer.MaxValue places no practical length limit on Msg or
                ' ErrMsg.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                ' qMasterID and qEventID accept strings of up to 1000 characters each; longer
                ' values are rejected on assignment.
                Me.columnqMasterID.MaxLength = 1000
                Me.columnqEventID.MaxLength = 1000
            End Sub
            
        End Class
        
    End Class
    
End Namespace
