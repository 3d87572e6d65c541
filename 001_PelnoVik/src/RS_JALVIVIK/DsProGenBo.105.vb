' Defines two typed tables nested in the DsProGenBo DataSet, each with a typed row type, column
' accessors and constructors for new, copied and deserialized instances. The public constructor
' builds columns through InitClass inside BeginInit/EndInit. Clone and deserialization instead get
' their columns from the base class, and InitVars then rebinds the column fields to them by name,
' so InitVars must follow any path that creates columns outside InitClass. The first table also
' adds, removes and creates typed rows and raises typed events after the base DataTable events. It
' also supplies the XML schema type for serialization, adding the DataSet schema to the caller's
' set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute makes XML serialization call GetTypedTableSchema for this
        ''' table's schema type, and Serializable works with the protected constructor below for
        ''' binary serialization.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexPositionTrnCountTranByVoucherIDDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnCountTranByVoucherIDRow)
            
            ''' <summary>
            ''' Holds the column itself so the accessors avoid a lookup by name. InitClass sets it
            ''' on a new table and InitVars sets it after Clone or deserialization.
            ''' </summary>
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnTranDesc As System.Data.DataColumn
            
            Private columnTranCount As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name before InitClass so the columns are added to a table that
                ' already has its final name.
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnCountTranByVoucherID"
                ' BeginInit and EndInit wrap column setup so the table treats it as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' The source table must belong to a DataSet, because the checks below read
                ' table.DataSet and would throw a NullReferenceException if it were Nothing.
                Me.TableName = table.TableName
                ' Copies CaseSensitive, Locale and Namespace only where the source differs from
                ' its DataSet; otherwise this table keeps its own defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two CultureInfo objects with the
                ' same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. No columns are added here
                ' and InitVars is not called, so the column accessors return Nothing on a table
                ' built this way until InitVars runs.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    ' Returns Nothing if InitVars found no column named qTrnCode.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranCount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count; Browsable(false) hides it from designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table the
                    ' typed row. An index outside 0 to Count - 1 makes the row collection throw.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnCountTranByVoucherIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the OnRow overrides below, each after the matching
            ''' base event, and carry the typed row and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanging As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanged As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
                ' Rows.Add rejects a row that already belongs to a table, and a null qTrnCode
                ' fails the AllowDBNull rule set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal qTrnCode As String, ByVal TranDesc As String, ByVal TranCount As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
                Dim rowpLorvoVexPositionTrnCountTranByVoucherIDRow As pLorvoVexPositionTrnCountTranByVoucherIDRow = CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TranDesc, TranCount}
                ' Assigning ItemArray checks each value against its column, so a qTrnCode of three
                ' characters such as "ABC" exceeds MaxLength 2 and throws before the row is added.
                rowpLorvoVexPositionTrnCountTranByVoucherIDRow.ItemArray = columnValuesArray
                ' For example, the arguments ("AB", "Sale", 5) fill positions 0, 1 and 2, and the
                ' row enters the table as Added.
                Me.Rows.Add(rowpLorvoVexPositionTrnCountTranByVoucherIDRow)
                Return rowpLorvoVexPositionTrnCountTranByVoucherIDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone creates a table through CreateInstance, resets it and copies this
                ' table's columns into it. The fields InitClass set in the clone would then point
                ' at discarded columns.
                Dim cln As pLorvoVexPositionTrnCountTranByVoucherIDDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
                ' Rebinds the clone's column fields to its copied columns; without this the
                ' clone's accessors would return columns that are no longer in its Columns
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed table here lets the cast in Clone succeed.
                Return New pLorvoVexPositionTrnCountTranByVoucherIDDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The DataColumnCollection name indexer returns Nothing for an unknown name, so a
                ' renamed or missing column leaves its field Nothing rather than throwing.
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTranDesc = MyBase.Columns("TranDesc")
                Me.columnTranCount = MyBase.Columns("TranCount")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and the ItemArray in
                ' AddpLorvoVexPositionTrnCountTranByVoucherIDRow relies on it: qTrnCode, TranDesc,
                ' TranCount.
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTranDesc = New System.Data.DataColumn("TranDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranDesc)
                Me.columnTranCount = New System.Data.DataColumn("TranCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCount)
                ' A row whose qTrnCode is null cannot be added to the table.
                Me.columnqTrnCode.AllowDBNull = false
                ' MaxLength is enforced when a string value is assigned, so qTrnCode accepts at
                ' most 2 characters and TranDesc at most 30.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTranDesc.MaxLength = 30
                ' Once a row is in a table, DataRow rejects assignments to TranCount, so its value
                ' comes from the add overload or from loading.
                Me.columnTranCount.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnCountTranByVoucherIDRow() As pLorvoVexPositionTrnCountTranByVoucherIDRow
                ' Returns a detached row with default values; it joins the table only when passed
                ' to an Add method.
                Return CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base DataTable calls this for every row it builds, including rows from Fill
                ' and Load, which keeps every row the typed row.
                Return New pLorvoVexPositionTrnCountTranByVoucherIDRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which element type to use when it allocates row arrays,
                ' such as the results of Select.
                Return GetType(pLorvoVexPositionTrnCountTranByVoucherIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks for subscribers before building the typed event arguments, so no object
                ' is allocated when nobody listens.
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanged(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, after the base handlers, so typed handlers
                ' see the row still holding its old values.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanging(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires after the row is marked Deleted, so the typed handler receives a row whose
                ' current values can no longer be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, while its values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
                ' Remove detaches the row at once instead of marking it Deleted, so a data adapter
                ' update will not send it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type with two attributes and a sequence of two wildcard
                ' elements: zero or more from the XML Schema namespace, for the inline schema,
                ' followed by at least one from the diffgram namespace.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh DsProGenBo supplies both the namespace value for the first attribute and
                ' the DataSet schema added to xs below.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixing both attribute values ties the schema type to this DataSet's namespace
                ' and to this table's type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnCountTranByVoucherIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only once. If xs already holds a schema with
                ' the same target namespace that serializes to identical bytes, the type is
                ' returned without adding anything.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1; each candidate schema is
                        ' written into s2, which is cleared first.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step. If both are 100 bytes
                                ' long and differ at byte 40, the loop stops with s1.Position at
                                ' 40, not 100, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaches its end only when every byte matched, which means xs
                                ' already holds an identical schema.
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
                ' Reached when xs has no schema with this target namespace or none is
                ' byte-identical; the DataSet schema is added and the same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' Like the first table's fields, each of these twenty column fields is meant to be set
            ''' by InitClass on a new table or by InitVars after Clone or deserialization.
            ''' </summary>
            Private columnclient_code As System.Data.DataColumn
            
            Private columnbranch As System.Data.DataColumn
            
            Private columnfund_id As System.Data.DataColumn
            
            Private columndividend_instruction As System.Data.DataColumn
            
            Private columnpayment_mode_code As System.Data.DataColumn
            
            Private columnportfolio_code As System.Data.DataColumn
            
            Private columnunit As System.Data.DataColumn
            
            Private columnaverage_nav As System.Data.DataColumn
            
            Private columnm_average_nav As System.Data.DataColumn
            
            Private columntotal_inv_unit As System.Data.DataColumn
            
            Private columntotal_inv_amount As System.Data.DataColumn
            
            Private columnm_total_inv_amount As System.Data.DataColumn
            
            Private columnfund_sub_acc As System.Data.DataColumn
            
            Private columncreated_by As System.Data.DataColumn
            
            Private columncreated_at As System.Data.DataColumn
            
            Private columncreated_ip As System.Data.DataColumn
            
            Private columnupdated_by As System.Data.DataColumn
            
            Private columnupdated_at As System.Data.DataColumn
            
            Private columnupdated_ip As System.Data.DataColumn
            
            Private columnparcel_id As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Same order as the first table: name the table, then build its columns between
                ' BeginInit and EndInit.
                Me.TableName = "sp_SELDALIXGenerateTrnClientAvailableHolding"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' As in the first table, the source table must belong to a DataSet, and only
                ' settings that differ from that DataSet are copied.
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
                ' Prefix and MinimumCapacity are copied unconditionally, and no columns are
                ' created here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the serialized columns and rows; InitVars then
                ' binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As System.Data.DataColumn
                Get
                    ' Returns the bound column, or Nothing if no column named client_code was
                    ' bound.
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As System.Data.DataColumn
                Get
                    ' Like the other accessors, returns the stored field without any lookup, so
                    ' its value is only as current as the last InitClass or InitVars call.
                    Return Me.columnfund_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dividend_instructionColumn() As System.Data.DataColumn
                Get
                    Return Me.columndividend_instruction
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
