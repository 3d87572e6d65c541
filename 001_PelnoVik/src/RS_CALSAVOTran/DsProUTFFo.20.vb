' Defines two typed ADO.NET tables inside the DsProUTFFo DataSet: TrnMessageDataTable holds
' twelve-column message records with audit fields, and TempVVMappingDataTable holds eight-column
' rows that map source table and column values to destination ones. Each table builds its columns
' in InitClass. InitVars points the cached column fields back at existing columns after cloning or
' deserialization. Row notifications from the DataTable base flow through the OnRow* overrides
' into typed events that carry the typed row. GetTypedTableSchema supplies the XML schema used for
' serialization, and it adds the dataset schema to the shared XmlSchemaSet only when an identical
' copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class TrnMessageDataTable
            Inherits TypedTableBase(Of TrnMessageRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, with the typed row and its
            ''' action, so handlers see the row before it is marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnMessageRowDeleting As TrnMessageRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base table has finished the deletion; the row
            ''' passed along is then in the Deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnMessageRowDeleted As TrnMessageRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewTrnMessageRow; Rows.Add throws if the row already belongs to
            ''' this or another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTrnMessageRow(ByVal row As TrnMessageRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; the arguments are assigned by position, so their
            ''' order must match the column order created in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTrnMessageRow(ByVal Message_No As String, ByVal Message_Type As String, ByVal Message_Content As String, ByVal Payment_No As String, ByVal Payment_Gateway_Code As String, ByVal Reference_No As String, ByVal Created_By As String, ByVal Created_At As Date, ByVal Created_IP As String, ByVal Update_By As String, ByVal Update_At As Date, ByVal Update_IP As String) As TrnMessageRow
                Dim rowTrnMessageRow As TrnMessageRow = CType(Me.NewRow,TrnMessageRow)
                ' Created_At is the eighth element and lands in the eighth column added in
                ' InitClass, which is also Created_At; reordering either side silently puts values
                ' into the wrong columns or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {Message_No, Message_Type, Message_Content, Payment_No, Payment_Gateway_Code, Reference_No, Created_By, Created_At, Created_IP, Update_By, Update_At, Update_IP}
                ' A Nothing entry in ItemArray means no value is given, so the column keeps its
                ' default; with AllowDBNull false on every column, Rows.Add then rejects the row.
                rowTrnMessageRow.ItemArray = columnValuesArray
                ' Adding fires OnRowChanging and OnRowChanged with the Add action, so the typed
                ' Changing and Changed events run before the row is returned.
                Me.Rows.Add(rowTrnMessageRow)
                Return rowTrnMessageRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone creates the copy through CreateInstance and copies the column schema
            ''' but no rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As TrnMessageDataTable = CType(MyBase.Clone,TrnMessageDataTable)
                ' Without this step the clone's cached column fields would not refer to the
                ' columns in the clone's own Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone and Copy produce this typed class instead of
                ' a plain DataTable.
                Return New TrnMessageDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing Columns collection; a name that is not
            ''' present yields Nothing for that field rather than an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMessage_No = MyBase.Columns("Message_No")
                Me.columnMessage_Type = MyBase.Columns("Message_Type")
                Me.columnMessage_Content = MyBase.Columns("Message_Content")
                Me.columnPayment_No = MyBase.Columns("Payment_No")
                Me.columnPayment_Gateway_Code = MyBase.Columns("Payment_Gateway_Code")
                Me.columnReference_No = MyBase.Columns("Reference_No")
                Me.columnCreated_By = MyBase.Columns("Created_By")
                Me.columnCreated_At = MyBase.Columns("Created_At")
                Me.columnCreated_IP = MyBase.Columns("Created_IP")
                Me.columnUpdate_By = MyBase.Columns("Update_By")
                Me.columnUpdate_At = MyBase.Columns("Update_At")
                Me.columnUpdate_IP = MyBase.Columns("Update_IP")
            End Sub
            
            ''' <summary>
            ''' Creates the columns in a fixed order that defines their ordinals, and
            ''' AddTrnMessageRow relies on those ordinals, then applies nullability and length
            ''' limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMessage_No = New DataColumn("Message_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage_No)
                Me.columnMessage_Type = New DataColumn("Message_Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage_Type)
                Me.columnMessage_Content = New DataColumn("Message_Content", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage_Content)
                Me.columnPayment_No = New DataColumn("Payment_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayment_No)
                Me.columnPayment_Gateway_Code = New DataColumn("Payment_Gateway_Code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayment_Gateway_Code)
                Me.columnReference_No = New DataColumn("Reference_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReference_No)
                Me.columnCreated_By = New DataColumn("Created_By", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_By)
                Me.columnCreated_At = New DataColumn("Created_At", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_At)
                Me.columnCreated_IP = New DataColumn("Created_IP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_IP)
                Me.columnUpdate_By = New DataColumn("Update_By", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpdate_By)
                Me.columnUpdate_At = New DataColumn("Update_At", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpdate_At)
                Me.columnUpdate_IP = New DataColumn("Update_IP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpdate_IP)
                ' All twelve columns reject DBNull, so a row that lacks any value cannot be added.
                Me.columnMessage_No.AllowDBNull = false
                ' MaxLength limits string length; assigning a longer string to the column throws.
                Me.columnMessage_No.MaxLength = 50
                Me.columnMessage_Type.AllowDBNull = false
                Me.columnMessage_Type.MaxLength = 50
                Me.columnMessage_Content.AllowDBNull = false
                ' Integer.MaxValue is the largest allowed limit, so message content is effectively
                ' unbounded.
                Me.columnMessage_Content.MaxLength = 2147483647
                Me.columnPayment_No.AllowDBNull = false
                Me.columnPayment_No.MaxLength = 50
                Me.columnPayment_Gateway_Code.AllowDBNull = false
                Me.columnPayment_Gateway_Code.MaxLength = 50
                Me.columnReference_No.AllowDBNull = false
                ' Reference_No is the narrowest column: a 21-character reference is refused.
                Me.columnReference_No.MaxLength = 20
                Me.columnCreated_By.AllowDBNull = false
                Me.columnCreated_By.MaxLength = 50
                ' The date columns only get nullability, because MaxLength applies only to string
                ' columns.
                Me.columnCreated_At.AllowDBNull = false
                Me.columnCreated_IP.AllowDBNull = false
                Me.columnCreated_IP.MaxLength = 50
                Me.columnUpdate_By.AllowDBNull = false
                Me.columnUpdate_By.MaxLength = 50
                Me.columnUpdate_At.AllowDBNull = false
                Me.columnUpdate_IP.AllowDBNull = false
                Me.columnUpdate_IP.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row filled with column defaults; it joins the table only when
            ''' passed to AddTrnMessageRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTrnMessageRow() As TrnMessageRow
                Return CType(Me.NewRow,TrnMessageRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this to build each row, which is why the cast in NewTrnMessageRow
            ''' succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TrnMessageRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it stores.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(TrnMessageRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The backing delegate is checked first so that no event argument object is
                ' created when no handler is attached.
                If (Not (Me.TrnMessageRowChangedEvent) Is Nothing) Then
                    ' e.Action distinguishes adds, changes, commits and rollbacks for the same
                    ' typed event.
                    RaiseEvent TrnMessageRowChanged(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' An exception thrown by a handler here propagates to the code that changed the
                ' row.
                MyBase.OnRowChanging(e)
                If (Not (Me.TrnMessageRowChangingEvent) Is Nothing) Then
                    RaiseEvent TrnMessageRowChanging(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked Deleted; its current values can no longer be read
            ''' through the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TrnMessageRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TrnMessageRowDeleted(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked Deleted, while its values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TrnMessageRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TrnMessageRowDeleting(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, unlike Delete on the row, so no
            ''' Deleted row remains to be sent to a database later.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTrnMessageRow(ByVal row As TrnMessageRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table during serialization and registers the
            ''' dataset schema in the set that is passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance is made only to read its namespace and full schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first particle allows any number of elements from the XML Schema namespace,
                ' including none; Decimal.MaxValue stands for unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The second particle requires exactly one diffgram element, which carries the
                ' table's rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, so a document naming another namespace or
                ' table type fails validation.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TrnMessageDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared against any schema already stored under the same
                ' target namespace, so the same schema is not added twice.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Stream = New MemoryStream()
                    Dim s2 As Stream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The candidate schema is written once into s1 and then compared with each
                        ' stored schema.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared for every stored schema so that its length reflects
                            ' only the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the loop stops at the
                                ' first mismatch or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched; with two 3-byte
                                ' streams that match, the position ends at 3, equal to the length,
                                ' so the existing schema is reused and nothing is added.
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
                ' Reached when the namespace is absent or no stored schema matches byte for byte,
                ' so a differing schema with the same namespace is added next to the one already
                ' there.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TempVVMappingDataTable
            Inherits TypedTableBase(Of TempVVMappingRow)
            
            ''' <summary>
            ''' Column fields are cached by InitClass or InitVars and returned by the typed column
            ''' properties; each stays Nothing until one of them has run.
            ''' </summary>
            Private columnMap_Code As DataColumn
            
            Private columnMap_Section As DataColumn
            
            Private columnSource_Table_Name As DataColumn
            
            Private columnSource_Column_Name As DataColumn
            
            Private columnSource_Column_Value As DataColumn
            
            Private columnDestination_Table_Name As DataColumn
            
            Private columnDestination_Column_Name As DataColumn
            
            Private columnDestination_Column_Value As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit wrap the column setup, so the table applies it as one batch
            ''' when EndInit runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The fixed table name is the name used for this table inside the dataset and its
                ' XML.
                Me.TableName = "TempVVMapping"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not columns or rows; the table
            ''' must belong to a DataSet, because its DataSet properties are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when they differ from the
                ' dataset's values, so values that are not set keep following the dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name, so two CultureInfo objects with the
                ' same name count as equal.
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
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then rebinds the cached fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field, not a fresh lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Map_CodeColumn() As DataColumn
                Get
                    Return Me.columnMap_Code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Map_SectionColumn() As DataColumn
                Get
                    Return Me.columnMap_Section
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Source_Table_NameColumn() As DataColumn
                Get
                    Return Me.columnSource_Table_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Source_Column_NameColumn() As DataColumn
                Get
                    Return Me.columnSource_Column_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Source_Column_ValueColumn() As DataColumn
                Get
                    Return Me.columnSource_Column_Value
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Destination_Table_NameColumn() As DataColumn
                Get
                    Return Me.columnDestination_Table_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Destination_Column_NameColumn() As DataColumn
                Get
                    Return Me.columnDestination_Column_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Destination_Column_ValueColumn() As DataColumn
                Get
                    Return Me.columnDestination_Column_Value
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which also counts rows marked Deleted until their changes are
            ''' accepted.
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
            ''' Valid indexes run from 0 to Count minus 1; an index outside that range makes Rows
            ''' throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TempVVMappingRow
                Get
                    Return CType(Me.Rows(index),TempVVMappingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the row-change overrides with a typed TempVVMapping row, in the same way
            ''' as the TrnMessage events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TempVVMappingRowChanging As TempVVMappingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TempVVMappingRowChanged As TempVVMappingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TempVVMappingRowDeleting As TempVVMappingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TempVVMappingRowDeleted As TempVVMappingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created for this table; Rows.Add throws if the row already belongs to a
            ''' table, and it rejects values that break column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTempVVMappingRow(ByVal row As TempVVMappingRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
