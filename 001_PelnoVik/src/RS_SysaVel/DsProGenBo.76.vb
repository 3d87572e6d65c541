' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet. Each table creates
' its columns once, keeps them in fields for typed access, wraps DataRowCollection calls with
' casts to its own row class, and re-raises the base row notifications as typed events. For XML
' serialization, GetTypedTableSchema describes a table as a wildcard sequence with two fixed
' attributes. It adds the DataSet schema to the caller's XmlSchemaSet unless a byte-identical copy
' is already registered. The column fields must be bound before use: InitClass creates them in the
' parameterless constructor, and InitVars re-reads them by name after deserialization or cloning.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
            
            ''' <summary>
            ''' The base DataTable runs its own deleting logic first, and only then is the typed
            ''' event raised. The cast of e.Row to the typed row class assumes the table holds only
            ''' rows of that class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The backing delegate field that Visual Basic declares for the event is Nothing
                ' while no handler is attached, so no event-args object is built in that case.
                If (Not (Me.pvLorvoVexPositionTrnGetFWDTrnListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionTrnGetFWDTrnListRowDeleting(Me, New pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetFWDTrnListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove takes the row out of the collection outright. Unlike
            ''' calling Delete on the row, it leaves no row in a Deleted state to be sent in a later
            ''' update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionTrnGetFWDTrnListRow(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML type that describes this table and, as a side effect, makes sure the
            ''' DataSet schema is in xs. It returns the same type object whether or not the schema
            ''' had to be added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A whole new DsProGenBo is built on every call, only to read its Namespace and
                ' its serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace; Decimal.MaxValue stands for unbounded. Lax processing validates these
                ' elements only when a matching declaration is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard sets no MaxOccurs, so it keeps the default of one. With
                ' MinOccurs at 1, exactly one element from the diffgram namespace must follow the
                ' optional schema elements.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes use FixedValue, so a reader sees the DataSet namespace and the
                ' exact table type name that this content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionTrnGetFWDTrnListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds at least one schema for the
                ' same target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is then
                        ' rewritten into s2 after s2 is truncated to zero, so bytes from an
                        ' earlier candidate never remain.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the
                            ' byte-by-byte comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions advance together and the loop stops at the end of
                                ' s1 or at the first unequal byte. For two identical 500-byte
                                ' streams, s1.Position reaches 500, which equals Length. If the
                                ' streams differ at the 43rd byte, the loop stops with Position at
                                ' 43.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched. An equivalent
                                ' schema is already registered, so it returns without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when no schema for the namespace exists or none matched
                ' byte for byte. In the second case, xs ends up holding two schemas for the same
                ' target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spFOAAATrnProcessMJDataTable
            Inherits TypedTableBase(Of spFOAAATrnProcessMJRow)
            
            ''' <summary>
            ''' The six column fields are filled by InitClass or InitVars. The Friend copy
            ''' constructor sets none of them, so they stay Nothing until InitVars runs on that
            ''' instance.
            ''' </summary>
            Private columnqTempTrnID As DataColumn
            
            Private columnqUploadID As DataColumn
            
            Private columnMsg As DataColumn
            
            Private columnErrMsg As DataColumn
            
            Private columnPassFlag As DataColumn
            
            Private columnqMasterID As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so that the columns and the primary-key
            ''' constraint are set up as one initialization batch.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spFOAAATrnProcessMJ"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' The copy constructor takes only table-level settings from another table, and no
            ''' columns or rows. It reads table.DataSet, so a table that belongs to no DataSet
            ''' raises NullReferenceException here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only where the source table differs
                ' from its DataSet. Otherwise this table keeps inheriting those values from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' inherited from a DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' During deserialization the base constructor rebuilds the columns from the stream.
            ''' InitVars therefore binds the fields to those columns instead of calling InitClass,
            ''' which would add a second set of columns with the same names.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As DataColumn
                Get
                    Return Me.columnErrMsg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Count is hidden from property browsers and simply reports Rows.Count, including rows
            ''' in the Deleted state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index goes straight to Rows, so an out-of-range index throws there. The cast
            ''' relies on NewRowFromBuilder producing the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessMJRow
                Get
                    Return CType(Me.Rows(index),spFOAAATrnProcessMJRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events and are raised from the On*
            ''' overrides further down, after the base handling.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowChanging As spFOAAATrnProcessMJRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowChanged As spFOAAATrnProcessMJRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowDeleting As spFOAAATrnProcessMJRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowDeleted As spFOAAATrnProcessMJRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnProcessMJRow(ByVal row As spFOAAATrnProcessMJRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned through ItemArray by position, so their order must match the
            ''' column order in InitClass. For example, ("T1","U1","ok","",1,"M1") puts 1 into
            ''' PassFlag, the fifth column. A qTempTrnID that is already present fails the unique
            ''' constraint when the row is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnProcessMJRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessMJRow
                Dim rowspFOAAATrnProcessMJRow As spFOAAATrnProcessMJRow = CType(Me.NewRow,spFOAAATrnProcessMJRow)
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                rowspFOAAATrnProcessMJRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspFOAAATrnProcessMJRow)
                Return rowspFOAAATrnProcessMJRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works here only because InitClass made qTempTrnID the primary key. It
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessMJRow
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessMJRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure into a table obtained from CreateInstance.
                ' InitVars then re-reads the column fields by name so they refer to the clone's
                ' own columns.
                Dim cln As spFOAAATrnProcessMJDataTable = CType(MyBase.Clone,spFOAAATrnProcessMJDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class from CreateInstance makes the base Clone and other
                ' framework copies produce spFOAAATrnProcessMJDataTable rather than a plain
                ' DataTable.
                Return New spFOAAATrnProcessMJDataTable()
            End Function
            
            ''' <summary>
            ''' Each field is looked up by column name, and a name that is not present gives
            ''' Nothing. These names must therefore stay identical to the ones used in InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here is the order that ItemArray uses,
                ' including in the positional Add overload.
                Me.columnqTempTrnID = New DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                ' PassFlag is the only Integer column; every other column holds String values.
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The final True argument makes this unique constraint the table's primary key.
                ' Find depends on it.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTempTrnID}, true))
                ' qTempTrnID may not be DBNull and must be unique, so any row added without a key
                ' value, or with a repeated one, is rejected.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' String values longer than a column's MaxLength are rejected when they are
                ' assigned.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Integer.MaxValue, so Msg and ErrMsg have no practical length cap.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnProcessMJRow() As spFOAAATrnProcessMJRow
                Return CType(Me.NewRow,spFOAAATrnProcessMJRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, which is why every row the table creates is a
            ''' spFOAAATrnProcessMJRow and the casts elsewhere succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spFOAAATrnProcessMJRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spFOAAATrnProcessMJRow)
            End Function
            
            ''' <summary>
            ''' Each override lets the base class notify first and then raises the typed event only
            ''' when a handler is attached. The untyped row is cast to the typed row class for that
            ''' event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spFOAAATrnProcessMJRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessMJRowChanged(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before a change is committed. An exception thrown from a handler
            ''' propagates out of the operation that changed the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnProcessMJRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessMJRowChanging(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time RowDeleted fires, the row is already in the Deleted state, and a handler
            ''' reading current values from it gets an exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnProcessMJRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessMJRowDeleted(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spFOAAATrnProcessMJRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessMJRowDeleting(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Like the remove method above, this takes the row out of the collection without
            ''' leaving a Deleted row behind for a later update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespFOAAATrnProcessMJRow(ByVal row As spFOAAATrnProcessMJRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The XmlSchemaProvider attribute on this class names this method. Its steps match the
            ''' earlier GetTypedTableSchema and differ only in the fixed tableTypeName value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spFOAAATrnProcessMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The schema is added only when xs holds no byte-identical copy for the same
                ' target namespace. This keeps repeated calls from registering the same schema
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An early return here happens while both streams are still open;
                                ' the Finally block below closes them.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The schema is added either because the namespace was absent or because every
                ' registered schema differed in length or in content.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
