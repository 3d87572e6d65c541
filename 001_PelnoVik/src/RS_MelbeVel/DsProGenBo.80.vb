' Defines strongly typed ADO.NET tables nested inside the DsProGenBo DataSet:
' spFOAAATrnProcessMJDataTable in full, plus the row-deleting, row-removal and XML schema members
' of pvLorvoVexPositionTrnGetFWDTrnListDataTable. A new spFOAAATrnProcessMJDataTable builds its
' six columns and its qTempTrnID key in InitClass. After deserialization or cloning, InitVars
' instead finds the existing columns by name and stores them in the typed fields. Each DataTable
' row notification is passed to the base class first and then raised again as a typed event
' carrying the typed row. Each GetTypedTableSchema describes its table to XmlSerializer as the
' DataSet schema followed by a DiffGram, and adds the DataSet schema to the caller's schema set
' unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs first, so typed Deleting handlers see the row only after the
                ' standard RowDeleting event has fired; the row is still present and not yet
                ' marked deleted at this point.
                MyBase.OnRowDeleting(e)
                ' Wraps the untyped event data in the typed event object, passing the row cast to
                ' the typed row class and the original DataRowAction unchanged.
                RaiseEvent pvLorvoVexPositionTrnGetFWDTrnListRowDeleting(Me, New pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnGetFWDTrnListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionTrnGetFWDTrnListRow(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow)
                ' Rows.Remove deletes the row from the collection at once rather than marking it
                ' Deleted, so no pending change is left for a later AcceptChanges or an adapter
                ' update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute, so XmlSerializer calls this for the table's XML
            ''' schema; it returns a complex type made of an optional inline XML Schema section
            ''' followed by a required DiffGram element, and it may add the DataSet schema to the
            ''' passed-in set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema; no data flows through it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the XmlSchema object model's value for
                ' maxOccurs="unbounded", so any number of XML Schema elements may come first, and
                ' with MinOccurs 0 none are required.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with no MaxOccurs set leaves the default of one, so exactly one
                ' DiffGram element must follow the schema section.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and the table class name in the
                ' type, so a reader can tell which typed table the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionTrnGetFWDTrnListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When the set has no schema for this target namespace, control skips straight to
                ' xs.Add below; the comparison block runs only when at least one schema with that
                ' namespace is already registered.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate schema is
                        ' rewritten into s2, which is cleared first so bytes from the previous
                        ' candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are treated as different schemas without
                            ' reading any bytes; only equal-length pairs are compared byte by
                            ' byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because ReadByte advances both streams;
                                ' it stops when s1 reaches its end or when the two bytes just read
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without adding a second copy of the schema; the Finally block
                                ' still closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return and any exception
                        ' thrown while writing or enumerating schemas.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema compared equal, including when none existed
                ' for the namespace; the DataSet schema is added and the same type object is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spFOAAATrnProcessMJDataTable
            Inherits TypedTableBase(Of spFOAAATrnProcessMJRow)
            
            ''' <summary>
            ''' Holds the qTempTrnID column for the typed accessors; set by InitClass on a new table
            ''' and by InitVars after deserialization or Clone.
            ''' </summary>
            Private columnqTempTrnID As DataColumn
            
            ''' <summary>
            ''' Holds the qUploadID column; like every column field here it is bound by InitClass or
            ''' InitVars.
            ''' </summary>
            Private columnqUploadID As DataColumn
            
            ''' <summary>
            ''' Holds the Msg column, whose string length is effectively unlimited.
            ''' </summary>
            Private columnMsg As DataColumn
            
            ''' <summary>
            ''' Holds the ErrMsg column, whose string length is effectively unlimited like Msg.
            ''' </summary>
            Private columnErrMsg As DataColumn
            
            ''' <summary>
            ''' Holds the PassFlag column, the only Int32 column in this table.
            ''' </summary>
            Private columnPassFlag As DataColumn
            
            ''' <summary>
            ''' Holds the qMasterID column, limited to 100 characters.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built; InitClass runs between
                ' BeginInit and EndInit so the columns and the key constraint are set up as a
                ' single initialization.
                MyBase.New
                Me.TableName = "spFOAAATrnProcessMJ"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two distinct CultureInfo
                ' objects for the same culture count as equal and are not copied.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and data from the serialized form, so
                ' InitClass must not run here; InitVars only rebinds the fields to the restored
                ' columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As DataColumn
                Get
                    Return Me.columnErrMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that are
                    ' still waiting for AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessMJRow
                Get
                    ' Indexes Rows by position and casts to the typed row; an index outside 0 to
                    ' Count minus 1 throws rather than returning Nothing.
                    Return CType(Me.Rows(index),spFOAAATrnProcessMJRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised only by the OnRow overrides in this class,
            ''' each right after the matching base notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowChanging As spFOAAATrnProcessMJRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowChanged As spFOAAATrnProcessMJRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowDeleting As spFOAAATrnProcessMJRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessMJRowDeleted As spFOAAATrnProcessMJRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnProcessMJRow(ByVal row As spFOAAATrnProcessMJRow)
                ' Adding a row built elsewhere goes through the same constraint checks as the
                ' other overload, so a missing or duplicate qTempTrnID throws here.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnProcessMJRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessMJRow
                ' The row is created detached, filled from the array, then attached; nothing
                ' enters the table if assignment or Rows.Add throws.
                Dim rowspFOAAATrnProcessMJRow As spFOAAATrnProcessMJRow = CType(Me.NewRow,spFOAAATrnProcessMJRow)
                ' Values are matched to columns by position in the order InitClass adds them, so
                ' reordering the columns there would silently put values in the wrong columns. For
                ' example, the PassFlag argument lands in the fifth column, which is PassFlag.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                ' Assigning ItemArray applies the column rules immediately, so a qTempTrnID longer
                ' than 19 characters or a qUploadID longer than 50 is rejected at this step.
                rowspFOAAATrnProcessMJRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspFOAAATrnProcessMJRow)
                Return rowspFOAAATrnProcessMJRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessMJRow
                ' Rows.Find searches by the primary key set in InitClass, a one-element key
                ' holding qTempTrnID, and returns Nothing when no row has that value.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessMJRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the table's structure, not its rows; InitVars then points
                ' the typed fields at the clone's own columns, looked up by name.
                Dim cln As spFOAAATrnProcessMJDataTable = CType(MyBase.Clone,spFOAAATrnProcessMJDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base class when it needs a fresh instance, such as during Clone, so
                ' copies come back as this typed class rather than a plain DataTable.
                Return New spFOAAATrnProcessMJDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by its exact name; if a column is missing, Columns returns
                ' Nothing and the matching typed accessor returns Nothing as well.
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here sets the positional order that AddspFOAAATrnProcessMJRow
                ' relies on when it fills ItemArray.
                Me.columnqTempTrnID = New DataColumn("qTempTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New DataColumn("qUploadID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New DataColumn("Msg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New DataColumn("ErrMsg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The final True makes this constraint the table's primary key, which
                ' FindByqTempTrnID needs; Rows.Find would fail on a table with no primary key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTempTrnID}, true))
                ' qTempTrnID is the only column that rejects DBNull; every other column accepts
                ' missing values.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' String MaxLength values are enforced whenever a value is set, so oversized IDs
                ' fail when assigned rather than at a later database write.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Int32.MaxValue, which in practice places no length limit on Msg
                ' and ErrMsg.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnProcessMJRow() As spFOAAATrnProcessMJRow
                ' Returns a detached typed row with the table's schema; it does not appear in Rows
                ' until it is passed to AddspFOAAATrnProcessMJRow.
                Return CType(Me.NewRow,spFOAAATrnProcessMJRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, so every row this table creates is an
                ' spFOAAATrnProcessMJRow, which the typed casts throughout the class depend on.
                Return New spFOAAATrnProcessMJRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates typed row arrays, for
                ' example for Select results.
                Return GetType(spFOAAATrnProcessMJRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs before the typed event, so untyped RowChanged handlers always
                ' fire before spFOAAATrnProcessMJRowChanged handlers.
                MyBase.OnRowChanged(e)
                RaiseEvent spFOAAATrnProcessMJRowChanged(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed; an exception thrown by a Changing handler
                ' propagates out of this call and stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent spFOAAATrnProcessMJRowChanging(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row is marked Deleted, so handlers reading its current
                ' values will get an exception and must ask for the original version instead.
                MyBase.OnRowDeleted(e)
                RaiseEvent spFOAAATrnProcessMJRowDeleted(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, while its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                RaiseEvent spFOAAATrnProcessMJRowDeleting(Me, New spFOAAATrnProcessMJRowChangeEvent(CType(e.Row,spFOAAATrnProcessMJRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespFOAAATrnProcessMJRow(ByVal row As spFOAAATrnProcessMJRow)
                ' Removes the row immediately, with no Deleted state kept for a later update, in
                ' the same way as the other table's Remove method.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' This fixed value must name this class, so readers of the schema map the content
                ' back to spFOAAATrnProcessMJDataTable rather than to the other table.
                attribute2.FixedValue = "spFOAAATrnProcessMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The duplicate check writes the new schema and each registered candidate to
                ' memory streams and compares them byte by byte, and it returns early on the first
                ' candidate judged equal.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only equal-length candidates are compared; the loop below stops at
                            ' the end of s1 or at the first pair of bytes that differ.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns early, falls through
                        ' to xs.Add, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema compared equal; the DataSet schema is added
                ' and the table type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
