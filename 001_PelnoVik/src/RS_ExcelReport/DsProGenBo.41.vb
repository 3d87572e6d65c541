' Defines two DataTable classes nested in the DsProGenBo dataset. Each holds rows of a single row
' type, raises typed change and delete events after the base DataTable notification, and describes
' itself to XML schema consumers. sp_EodPriceCheckDCFDataTable creates four read-only columns in
' InitClass and caches them in fields. InitVars binds those fields again by name after cloning or
' deserialization, since in those cases InitClass does not run. Both GetTypedTableSchema functions
' build an open element sequence plus a diffgram element, and add the dataset's schema to the
' caller's XmlSchemaSet only when no byte-identical schema is already present.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodPYTMCheckBNDDataTable
            Inherits TypedTableBase(Of sp_EodPYTMCheckBNDRow)
            
            ''' <summary>
            ''' Runs the base DataTable notification first, then forwards the same row and action as
            ''' a typed event. The null test skips creating the event argument object when no
            ''' handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowChanging(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row has been marked deleted, so a handler sees it in the Deleted or
            ''' Detached state. Reading its current field values there fails; handlers must read the
            ''' original version instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowDeleted(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row still holds its current values, so a handler can still inspect
            ''' them before the deletion takes effect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowDeleting(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change in one step. The deleting and
            ''' deleted events still fire, but the row ends Detached, and no pending deletion
            ''' remains for a later update to send.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPYTMCheckBNDRow(ByVal row As sp_EodPYTMCheckBNDRow)
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The complex type built here carries no column definitions of its own; the
                ' table's columns are described by the full dataset schema registered below.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Allows zero or more elements from the XML Schema namespace, checked laxly, so an
                ' inline schema may precede the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs 1 makes the diffgram element required; MaxOccurs keeps its default of
                ' one.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes name the dataset namespace and the table class, so a
                ' schema consumer can map this type back to this class.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPYTMCheckBNDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate search is needed only when the set already holds schemas for the
                ' same target namespace; otherwise control falls straight through to the Add
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, which serves as the
                        ' reference for every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is truncated on each pass so that it holds only the candidate
                            ' currently being compared, never leftovers from a longer earlier one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter; streams of different
                            ' lengths cannot match, so the byte scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is exhausted or a byte
                                ' differs. For example, with two 500-byte streams that first
                                ' differ at the 120th byte, the loop stops with s1.Position at
                                ' 120, not 500. The test below then fails, and the next schema is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched. The type is
                                ' returned without adding the schema, so the set never receives a
                                ' second identical copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte. The dataset schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_EodPriceCheckDCFDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckDCFRow)
            
            ''' <summary>
            ''' Column references are cached by InitClass or InitVars. They stay Nothing until one
            ''' of those runs, and the column properties below return them as they are.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnBNDSource As DataColumn
            
            Private columnPassFlag As DataColumn
            
            Private columnMessage As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodPriceCheckDCF"
                ' BeginInit and EndInit bracket column creation, so the table is in its
                ' initializing state while InitClass adds columns and sets their constraints.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the settings that differ from the owning dataset, so matching values
            ''' keep following the dataset. The table must belong to a DataSet, because each
            ''' comparison reads table.DataSet. Locales are compared by their string names. This
            ''' constructor creates no columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' The base constructor restores columns from the serialized data. InitVars then points
            ''' the cached fields at those restored columns, because InitClass is not called on this
            ''' path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BNDSourceColumn() As DataColumn
                Get
                    Return Me.columnBNDSource
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the same value as Rows.Count. It is hidden from property browsers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast relies on NewRowFromBuilder creating every row as sp_EodPriceCheckDCFRow.
            ''' An index outside the range 0 to Count minus 1 throws from Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckDCFRow
                Get
                    Return CType(Me.Rows(index),sp_EodPriceCheckDCFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the On* overrides below, and always
            ''' after the base class has handled the notification.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowChanging As sp_EodPriceCheckDCFRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowChanged As sp_EodPriceCheckDCFRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowDeleting As sp_EodPriceCheckDCFRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckDCFRowDeleted As sp_EodPriceCheckDCFRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be attached;
            ''' otherwise Rows.Add rejects it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckDCFRow(ByVal row As sp_EodPriceCheckDCFRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed in the column order that InitClass creates. For example, ("X", 1,
            ''' 0, "ok") gives qStockCode "X", BNDSource 1, PassFlag 0 and Message "ok". Setting
            ''' ItemArray on the still-detached row is allowed even though every column is ReadOnly.
            ''' A Message longer than 130 characters is rejected.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckDCFRow(ByVal qStockCode As String, ByVal BNDSource As Integer, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckDCFRow
                Dim rowsp_EodPriceCheckDCFRow As sp_EodPriceCheckDCFRow = CType(Me.NewRow,sp_EodPriceCheckDCFRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, BNDSource, PassFlag, Message}
                rowsp_EodPriceCheckDCFRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckDCFRow)
                Return rowsp_EodPriceCheckDCFRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds its copy through CreateInstance and copies the table
                ' structure.
                Dim cln As sp_EodPriceCheckDCFDataTable = CType(MyBase.Clone,sp_EodPriceCheckDCFDataTable)
                ' Binds the cached fields by name to the columns the clone actually holds, so the
                ' clone's column properties never refer to another table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a new empty table, so copies keep
                ' this typed class rather than a plain DataTable.
                Return New sp_EodPriceCheckDCFDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name and yields Nothing for a name the table lacks, so
                ' a renamed column leaves its field empty.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes ItemArray positions 0 to 3,
                ' which the four-value Add overload depends on.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnBNDSource = New DataColumn("BNDSource", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBNDSource)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' Once a row belongs to the table, none of its four columns can be changed. They
                ' are set only while the row is new and detached.
                Me.columnqStockCode.ReadOnly = true
                ' Strings longer than MaxLength are rejected on assignment: 4000 characters for
                ' qStockCode and 130 for Message.
                Me.columnqStockCode.MaxLength = 4000
                Me.columnBNDSource.ReadOnly = true
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckDCFRow() As sp_EodPriceCheckDCFRow
                Return CType(Me.NewRow,sp_EodPriceCheckDCFRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every row it creates, which is what lets the CType casts in
            ''' Item and the event overrides succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EodPriceCheckDCFRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the row class to the base table, which uses it when building row arrays.
                Return GetType(sp_EodPriceCheckDCFRow)
            End Function
            
            ''' <summary>
            ''' e.Action tells handlers whether the change was an add, a change, a commit or a
            ''' rollback, because every one of these passes through this notification.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckDCFRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowChanged(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the proposed values are stored, so a handler that throws here stops the
            ''' change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckDCFRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowChanging(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckDCFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowDeleted(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removesp_EodPriceCheckDCFRow also passes through this override and OnRowDeleted,
            ''' because removal deletes the row first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckDCFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDCFRowDeleting(Me, New sp_EodPriceCheckDCFRowChangeEvent(CType(e.Row,sp_EodPriceCheckDCFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Only rows already in this table can be removed. A row from Newsp_EodPriceCheckDCFRow
            ''' that was never added is not in the collection and is rejected.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckDCFRow(ByVal row As sp_EodPriceCheckDCFRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type the same way as the first table's GetTypedTableSchema. Only
            ''' the tableTypeName value differs, so any change to the duplicate check must be made
            ''' in both functions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName names this class, which tells a consumer which table
                ' class the type describes.
                attribute2.FixedValue = "sp_EodPriceCheckDCFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' With one schema set shared by both tables, the first call adds the dataset
                ' schema here. The second call finds identical bytes and returns early, so the
                ' schema is registered once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Clearing s2 before each Write keeps a shorter candidate from being
                            ' compared against a longer one's leftover bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match means the set already holds this exact schema, so
                                ' the type is returned without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched the dataset schema byte for byte, or
                ' the namespace was absent. The dataset schema is added before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
