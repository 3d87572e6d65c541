' Defines part of a typed DataSet: the deletion, removal and XML-schema members of one table
' class, and the whole table class for "spFOAAATrnProcessMJ". The second table keys rows on
' qTempTrnID, keeps a cached DataColumn field per column, and hands out typed rows through
' NewRowFromBuilder and GetRowType. Each row event override calls the base handler first and then
' raises a matching typed event carrying the cast row. Both GetTypedTableSchema functions build an
' XML complex type for the table and add the DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so the plain DataTable.RowDeleting handlers see the row
            ' before handlers of the typed event do.
            MyBase.OnRowDeleting(e)
            ' The implicit ...Event backing field is Nothing while no handler is subscribed, so
            ' the typed event args are only built when someone listens. The cast of e.Row assumes
            ' every row in this table is the typed row class.
            If (Not (Me.pvLorvoVexPositionTrnGetFWDTrnListRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionTrnGetFWDTrnListRowDeleting(Me, New pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetFWDTrnListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionTrnGetFWDTrnListRow(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending delete is left for a later data-adapter update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Returns a complex type whose content is a sequence: any number of XSD-namespace
            ' elements, then at least one diffgram element. The fixed attributes name the DataSet
            ' namespace and this table class.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            ' The first wildcard allows zero or more elements from the XML Schema namespace. Lax
            ' processing validates them only where a declaration is available.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required after any inline schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A throwaway DsProGenBo is created only to read its Namespace here and its
            ' serializable schema below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionTrnGetFWDTrnListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds schemas for the same target
            ' namespace; otherwise the code falls straight through to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' dsSchema is serialized once into s1. Each candidate is rewritten into s2,
                    ' which SetLength(0) empties first so bytes from the previous candidate cannot
                    ' linger.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length are skipped without reading, as a cheap first
                        ' rejection.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per test, and the loop stops
                            ' when s1 reaches its end or a pair of read bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' reused, the type is returned at once and dsSchema is not added a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate compared equal. For
            ' example, if xs holds two schemas in that namespace and both differ in length from
            ' s1, both are skipped and xs ends up with three.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spFOAAATrnProcessMJDataTable
        Inherits TypedTableBase(Of spFOAAATrnProcessMJRow)
        
        ''' <summary>
        ''' Each column field caches its DataColumn so the typed properties avoid name lookups.
        ''' InitClass sets the fields when the table is built, and InitVars rebinds them after
        ''' cloning or deserializing.
        ''' </summary>
        Private columnqTempTrnID As DataColumn
        
        Private columnqUploadID As DataColumn
        
        Private columnMsg As DataColumn
        
        Private columnErrMsg As DataColumn
        
        Private columnPassFlag As DataColumn
        
        Private columnqMasterID As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built. InitClass runs between BeginInit
            ' and EndInit, so the column and constraint setup is handled as one initialization.
            Me.TableName = "spFOAAATrnProcessMJ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' The columns are not built here; only settings are copied from table. Because
            ' table.DataSet is read, table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when table overrides its
            ' DataSet's value, so otherwise this table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, meaning the culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' points the cached fields at them by name, and without it every column property would
            ' return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTempTrnIDColumn() As DataColumn
            Get
                Return Me.columnqTempTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUploadIDColumn() As DataColumn
            Get
                Return Me.columnqUploadID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgColumn() As DataColumn
            Get
                Return Me.columnMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrMsgColumn() As DataColumn
            Get
                Return Me.columnErrMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count equals Rows.Count, so it includes rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessMJRow
            Get
                ' The index goes straight to Rows, so an out-of-range index throws there, and the
                ' result is the typed row cast.
                Return CType(Me.Rows(index),spFOAAATrnProcessMJRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessMJRowChanging As spFOAAATrnProcessMJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessMJRowChanged As spFOAAATrnProcessMJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessMJRowDeleting As spFOAAATrnProcessMJRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessMJRowDeleted As spFOAAATrnProcessMJRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspFOAAATrnProcessMJRow(ByVal row As spFOAAATrnProcessMJRow)
            ' The row must come from NewspFOAAATrnProcessMJRow or NewRow on this table. Adding a
            ' row that already belongs to a table fails in Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspFOAAATrnProcessMJRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessMJRow
            ' NewRow returns the typed row because NewRowFromBuilder is overridden below.
            Dim rowspFOAAATrnProcessMJRow As spFOAAATrnProcessMJRow = CType(Me.NewRow,spFOAAATrnProcessMJRow)
            ' The array order must match the column order set in InitClass: qTempTrnID, qUploadID,
            ' Msg, ErrMsg, PassFlag, qMasterID. Reordering columns there silently shifts these
            ' values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
            rowspFOAAATrnProcessMJRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the key rules from InitClass. For example, adding qTempTrnID "A"
            ' twice makes the second call fail with a constraint error, and the row is not added.
            Me.Rows.Add(rowspFOAAATrnProcessMJRow)
            Return rowspFOAAATrnProcessMJRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessMJRow
            ' Rows.Find works only because qTempTrnID is the primary key (see the constraint in
            ' InitClass); it returns Nothing when no row has the given key.
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the structure into a new instance from CreateInstance. InitVars
            ' then rebinds the cached fields to the clone's own columns, so they do not point at
            ' this table's columns.
            Dim cln As spFOAAATrnProcessMJDataTable = CType(MyBase.Clone,spFOAAATrnProcessMJDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Overridden so that clones and copies made by the base DataTable are of this typed
            ' class, not a plain DataTable.
            Return New spFOAAATrnProcessMJDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, so a renamed or missing column leaves its field
            ' Nothing and its typed property returns Nothing.
            Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
            Me.columnqUploadID = MyBase.Columns("qUploadID")
            Me.columnMsg = MyBase.Columns("Msg")
            Me.columnErrMsg = MyBase.Columns("ErrMsg")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and that order defines the positions used by
            ' ItemArray in AddspFOAAATrnProcessMJRow.
            Me.columnqTempTrnID = New DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTempTrnID)
            Me.columnqUploadID = New DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUploadID)
            Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg)
            Me.columnErrMsg = New DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrMsg)
            ' PassFlag is the only Integer column. It has no AllowDBNull setting here, so it may
            ' hold DBNull.
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            ' The True argument makes this unique constraint the table's primary key on
            ' qTempTrnID, which FindByqTempTrnID relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTempTrnID}, true))
            ' The key column rejects DBNull and duplicates, and its MaxLength of 19 caps the
            ' length of its strings.
            Me.columnqTempTrnID.AllowDBNull = false
            Me.columnqTempTrnID.Unique = true
            Me.columnqTempTrnID.MaxLength = 19
            ' qUploadID allows up to 50 characters and qMasterID up to 100.
            Me.columnqUploadID.MaxLength = 50
            ' 2147483647 is Integer.MaxValue, so Msg and ErrMsg are in practice unlimited in
            ' length.
            Me.columnMsg.MaxLength = 2147483647
            Me.columnErrMsg.MaxLength = 2147483647
            Me.columnqMasterID.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspFOAAATrnProcessMJRow() As spFOAAATrnProcessMJRow
            ' The new row is detached until it is passed to AddspFOAAATrnProcessMJRow or Rows.Add;
            ' until then it is not in Rows and Find cannot see it.
            Return CType(Me.NewRow,spFOAAATrnProcessMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every NewRow call comes through here, which is why the casts to
            ' spFOAAATrnProcessMJRow elsewhere in the class hold.
            Return New spFOAAATrnProcessMJRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class this table produces.
            Return GetType(spFOAAATrnProcessMJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed Changed event fires only if it has
            ' subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.spFOAAATrnProcessMJRowChangedEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessMJRowChanged(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The base RowChanging handlers run before the typed ones.
            MyBase.OnRowChanging(e)
            If (Not (Me.spFOAAATrnProcessMJRowChangingEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessMJRowChanging(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The typed Deleted event gets the same row and action as the base event.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spFOAAATrnProcessMJRowDeletedEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessMJRowDeleted(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Same order as the other overrides: the base handler first, then the typed event if
            ' anyone is subscribed.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spFOAAATrnProcessMJRowDeletingEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessMJRowDeleting(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespFOAAATrnProcessMJRow(ByVal row As spFOAAATrnProcessMJRow)
            ' The row is detached at once instead of being marked Deleted, so no pending delete is
            ' kept for a later adapter update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Named by the XmlSchemaProviderAttribute on this class, so XML serialization calls it
            ' to describe the table. It builds the same wildcard-and-diffgram type as the first
            ' table's version, with a different tableTypeName.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A new DsProGenBo is made on every call, only to read its namespace and its
            ' serializable schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spFOAAATrnProcessMJDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared byte by byte only when xs already has one or more schemas for
            ' the same target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Emptying s2 before each write keeps bytes from the previous candidate
                        ' schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step and the loop stops at the end of s1 or
                            ' at the first differing pair of bytes; the equal-length check above
                            ' keeps s2 from running out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A match returns the type without adding dsSchema, so repeated
                                ' calls against the same set do not pile up duplicate copies.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even when the Return inside the loop leaves early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' With no matching schema in xs, dsSchema is added so the set can resolve the DataSet
            ' types that the returned type refers to.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
