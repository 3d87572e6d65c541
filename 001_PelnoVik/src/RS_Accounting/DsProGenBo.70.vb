' Defines typed tables nested in the DsProGenBo dataset for a six-column result row: three string
' identifiers, two message texts and an integer flag, with qTempTrnID as the unique, non-null key.
' The public constructor builds the columns and constraint through InitClass. The copy,
' deserialization and Clone paths instead rely on InitVars to rebind the cached column fields by
' name. Rows come from NewRow, which the base table routes through NewRowFromBuilder, so each row
' is the typed row class. Base row events are re-raised as typed events, and GetTypedTableSchema
' adds the dataset schema to an XML schema set once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spFOAAATrnProcessRSPDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFOAAATrnProcessRSPRow)
            
            ''' <summary>
            ''' Cached reference to the key column. InitClass sets it for a new table and InitVars
            ''' sets it after cloning or deserialization. The column properties and the typed row
            ''' rely on it being bound.
            ''' </summary>
            Private columnqTempTrnID As Global.System.Data.DataColumn
            
            Private columnqUploadID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds free text. InitClass sets its MaxLength to Integer.MaxValue, so in practice
            ''' its length is not limited.
            ''' </summary>
            Private columnMsg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Same as Msg: a text column whose MaxLength is Integer.MaxValue.
            ''' </summary>
            Private columnErrMsg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The only non-string column; it stores an Integer, matching the PassFlag parameter of
            ''' the value-based add method.
            ''' </summary>
            Private columnPassFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' A string column limited by InitClass to 1000 characters.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name before the columns exist. Columns and the unique constraint
                ' are added between BeginInit and EndInit, so the table finishes initialising only
                ' after the whole schema is in place.
                MyBase.New
                Me.TableName = "spFOAAATrnProcessRSP"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table but creates no columns. The
                ' source table must belong to a DataSet, because each check reads table.DataSet
                ' and would throw on Nothing.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only where it differs from the owning dataset, so a table
                ' that matches keeps inheriting the value from its dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, "en-US" on the table
                ' against "de-DE" on the dataset differs, so the table's locale is copied.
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
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data.
                ' InitVars must then bind the fields to those columns, or the column properties
                ' would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTempTrnID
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Reads Rows.Count, so rows marked Deleted but not yet accepted are still
                    ' counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessRSPRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row in this table the
                    ' typed row class. An index outside 0 to Count-1 throws from the Rows indexer.
                    Return CType(Me.Rows(index),spFOAAATrnProcessRSPRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handling, and only when a handler is
            ''' attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowChanging As spFOAAATrnProcessRSPRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handling, once the change is in the row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowChanged As spFOAAATrnProcessRSPRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row's state becomes Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowDeleting As spFOAAATrnProcessRSPRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has been marked Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowDeleted As spFOAAATrnProcessRSPRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnProcessRSPRow(ByVal row As spFOAAATrnProcessRSPRow)
                ' The row must come from this table's NewRow and must not already be attached. A
                ' duplicate qTempTrnID makes Rows.Add throw a ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnProcessRSPRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessRSPRow
                ' The row is created detached, then filled and added, so the unique key is checked
                ' only at Rows.Add.
                Dim rowspFOAAATrnProcessRSPRow As spFOAAATrnProcessRSPRow = CType(Me.NewRow,spFOAAATrnProcessRSPRow)
                ' The order must match the column order in InitClass: qTempTrnID, qUploadID, Msg,
                ' ErrMsg, PassFlag, qMasterID. Reordering either list would put values into the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                rowspFOAAATrnProcessRSPRow.ItemArray = columnValuesArray
                ' Adding a second row with the same qTempTrnID, for example "A1" twice, throws
                ' here and leaves the table unchanged.
                Me.Rows.Add(rowspFOAAATrnProcessRSPRow)
                Return rowspFOAAATrnProcessRSPRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessRSPRow
                ' Rows.Find searches the primary key, which InitClass sets to qTempTrnID through
                ' the primary-key UniqueConstraint. It returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessRSPRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema into
                ' it. The fields set up when that instance was constructed may not point at the
                ' clone's columns, so InitVars rebinds them by name.
                Dim cln As spFOAAATrnProcessRSPDataTable = CType(MyBase.Clone,spFOAAATrnProcessRSPDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table calls this when it needs a new empty table, so copies keep this
                ' typed class instead of a plain DataTable.
                Return New spFOAAATrnProcessRSPDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name. A name missing from the collection leaves the
                ' field as Nothing, so these names must match those created in InitClass.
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
                ' The order in which the columns are added fixes their positions, and ItemArray in
                ' the value-based add method depends on those positions.
                Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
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
                ' The last argument marks this constraint as the primary key. FindByqTempTrnID
                ' depends on this, and it is also what makes duplicate keys fail on add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' Together these restate the constraint on the column itself: a qTempTrnID value
                ' is required and may appear in at most one row.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' A string longer than 19 characters is rejected when assigned to this column.
                Me.columnqTempTrnID.MaxLength = 19
                ' qUploadID accepts at most 50 characters.
                Me.columnqUploadID.MaxLength = 50
                ' Integer.MaxValue here and on the next line leaves both message columns
                ' effectively unbounded.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                ' Matches the 1000-character limit noted on the qMasterID field.
                Me.columnqMasterID.MaxLength = 1000
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnProcessRSPRow() As spFOAAATrnProcessRSPRow
                ' Returns a detached typed row that already has this table's columns. It is not
                ' counted or key-checked until it is passed to AddspFOAAATrnProcessRSPRow.
                Return CType(Me.NewRow,spFOAAATrnProcessRSPRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow, and row loading, call this to create every row. This is why the
                ' casts to the typed row elsewhere in the table succeed.
                Return New spFOAAATrnProcessRSPRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type it holds, so it can build arrays of the
                ' typed row.
                Return GetType(spFOAAATrnProcessRSPRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs first. The typed event is raised only when a handler is
                ' attached, because the backing event field is Nothing otherwise. It wraps the
                ' same row, cast to the typed class, and the same action.
                MyBase.OnRowChanged(e)
                If (Not (Me.spFOAAATrnProcessRSPRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowChanged(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change takes effect. If a handler throws, the exception
                ' propagates and the change is not made.
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnProcessRSPRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowChanging(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern as OnRowChanged, after the row has been marked Deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnProcessRSPRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowDeleted(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern, before the row is marked Deleted, so handlers still
                ' see its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spFOAAATrnProcessRSPRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowDeleting(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespFOAAATrnProcessRSPRow(ByVal row As spFOAAATrnProcessRSPRow)
                ' Rows.Remove detaches the row completely instead of leaving it in the Deleted
                ' state. A later change-based save therefore sees no deletion for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML type that represents this table: a sequence of any number of XML
                ' Schema elements, followed by one diffgram element, both validated laxly. Two
                ' attributes fix the dataset's namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its namespace and its serializable
                ' schema.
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
                attribute2.FixedValue = "spFOAAATrnProcessRSPDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before adding the dataset schema, the method checks whether the set already
                ' holds a byte-for-byte identical schema for the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' The dataset schema is written once into s1. Each existing candidate schema
                    ' is then rewritten into s2.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate, so that bytes left from an earlier,
                            ' longer schema do not enter the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so only candidates
                            ' with equal lengths are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or at
                                ' the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already in the set, so the type is returned without adding a
                                ' duplicate. For example, with two schemas under the namespace
                                ' where only the second matches, the first fails the comparison
                                ' and the second returns here.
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
                ' Reached when the namespace was absent or no candidate matched exactly, so the
                ' dataset schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spFOAAATrnProcessRSPBatchDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFOAAATrnProcessRSPBatchRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name differs from the first table's, because the tables in one dataset
                ' need distinct names. InitClass runs between BeginInit and EndInit, as in the
                ' first table.
                Me.TableName = "spFOAAATrnProcessRSPBatch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Uses the same copy rules as the first table. Only settings that differ from the
                ' source's dataset are copied, and that dataset must not be Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' After the base restores the serialized columns, InitVars binds the column
                ' fields, as in the first table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    ' This and the following column properties mirror the first table's accessors,
                    ' returning the fields that InitClass or InitVars bind.
                    Return Me.columnqTempTrnID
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
