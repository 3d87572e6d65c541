' Declares part of the DsProGenBo DataSet: the XML schema hook for LorvoVexMasterExtDataTable, and
' the whole spFOAAATrnBatchProcessCSHDataTable with six columns keyed on qTempTrnID. Each table
' has two ways to set up its columns. The public constructor builds them in InitClass.
' Deserialization and Clone instead restore the columns in the base class and then call InitVars
' to rebind the column fields by name. Row change and delete notifications from DataTable are
' re-raised as typed events. GetTypedTableSchema is the schema provider named in the
' XmlSchemaProvider attribute; it adds the DataSet's schema to the caller's set only when an
' identical one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexMasterExtRow)
            
            ''' <summary>
            ''' Builds the XML type that describes LorvoVexMasterExtDataTable. The type holds any
            ''' number of XSD-namespace elements followed by one required diffgram element. It also
            ''' ensures the DataSet schema is present in xs exactly once, and returns the same type
            ''' object whether or not anything was added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance, created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or unbounded repeats;
                ' Lax validates the elements only where a matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes exactly one diffgram element required after the optional XSD
                ' content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the DataSet's namespace, so a reader can check
                ' that the XML belongs to this DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexMasterExtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full DataSet schema is built every call, even when an equal copy turns out
                ' to be in xs already.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when xs already holds schemas for the same target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1 and compared against each
                        ' candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from a longer
                            ' earlier candidate from spoiling the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule a candidate out cheaply; for example, 1200
                            ' bytes against 1180 skips the byte loop entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step until s1 is exhausted or a pair of
                                ' bytes differs; the loop body is empty because ReadByte advances
                                ' both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the type is
                                ' returned without adding a duplicate schema to xs.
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
                ' Reached when the namespace was absent or no candidate matched byte for byte; the
                ' DataSet schema is then added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spFOAAATrnBatchProcessCSHDataTable
            Inherits System.Data.TypedTableBase(Of spFOAAATrnBatchProcessCSHRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass on construction, and by InitVars after
            ''' deserialization or Clone; the typed accessors below return them directly.
            ''' </summary>
            Private columnqTempTrnID As System.Data.DataColumn
            
            Private columnqUploadID As System.Data.DataColumn
            
            Private columnMsg As System.Data.DataColumn
            
            Private columnErrMsg As System.Data.DataColumn
            
            Private columnPassFlag As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then builds the columns between BeginInit and EndInit so that
            ''' setup happens as one initialization pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spFOAAATrnBatchProcessCSH"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. table must belong to a DataSet, because table.DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's DataSet, so matching values are left at this table's own defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their string names, for example "en-US" against
                ' "fr-FR", rather than by object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores the columns from info, so only
            ''' InitVars runs; calling InitClass here would add duplicate columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the bound fields and give callers typed access without
            ''' looking up names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnErrMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from designer property grids; the value is simply
            ''' Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at index to the typed row; an out-of-range index throws from the Rows
            ''' collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnBatchProcessCSHRow
                Get
                    Return CType(Me.Rows(index),spFOAAATrnBatchProcessCSHRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, after the base
            ''' DataTable events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessCSHRowChanging As spFOAAATrnBatchProcessCSHRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessCSHRowChanged As spFOAAATrnBatchProcessCSHRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessCSHRowDeleting As spFOAAATrnBatchProcessCSHRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessCSHRowDeleted As spFOAAATrnBatchProcessCSHRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller created with NewspFOAAATrnBatchProcessCSHRow; a row that
            ''' is already attached or a duplicate qTempTrnID makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnBatchProcessCSHRow(ByVal row As spFOAAATrnBatchProcessCSHRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The argument order must match the column
            ''' order set in InitClass, because the values are assigned positionally through
            ''' ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnBatchProcessCSHRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnBatchProcessCSHRow
                Dim rowspFOAAATrnBatchProcessCSHRow As spFOAAATrnBatchProcessCSHRow = CType(Me.NewRow,spFOAAATrnBatchProcessCSHRow)
                ' PassFlag is boxed as an Integer into the fifth slot, matching the Integer column
                ' built in InitClass.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                rowspFOAAATrnBatchProcessCSHRow.ItemArray = columnValuesArray
                ' Adding enforces Constraint1: a duplicate or Nothing qTempTrnID throws here, as
                ' does a value longer than its MaxLength.
                Me.Rows.Add(rowspFOAAATrnBatchProcessCSHRow)
                Return rowspFOAAATrnBatchProcessCSHRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key set by Constraint1; returns Nothing when no
            ''' row has that qTempTrnID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnBatchProcessCSHRow
                ' Find takes an array of key values; here it holds one element because the key has
                ' a single column.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnBatchProcessCSHRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds the new table through CreateInstance and copies the schema;
            ''' InitVars then rebinds the fields to the columns actually in the clone's collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As spFOAAATrnBatchProcessCSHDataTable = CType(MyBase.Clone,spFOAAATrnBatchProcessCSHDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of this type, for example
            ''' during Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spFOAAATrnBatchProcessCSHDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each field by column name. If a column name is missing, its field becomes
            ''' Nothing and its typed accessor returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            ''' <summary>
            ''' Column order here defines the positions used by ItemArray in
            ''' AddspFOAAATrnBatchProcessCSHRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTempTrnID = New System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New System.Data.DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New System.Data.DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New System.Data.DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                Me.columnPassFlag = New System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The final True marks Constraint1 as the primary key, which makes qTempTrnID the
                ' key used by Rows.Find in FindByqTempTrnID.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' qTempTrnID must be non-null and unique, so every row needs its own key value
                ' before it can be added.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' MaxLength limits string length on assignment; for example, a 20-character
                ' qTempTrnID exceeds 19 and is rejected.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Integer.MaxValue, so Msg and ErrMsg are effectively unbounded;
                ' PassFlag has no MaxLength because it is an Integer.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 26
            End Sub
            
            ''' <summary>
            ''' The new row is detached: it has the table's schema but is not in Rows until it is
            ''' passed to Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewspFOAAATrnBatchProcessCSHRow() As spFOAAATrnBatchProcessCSHRow
                Return CType(Me.NewRow,spFOAAATrnBatchProcessCSHRow)
            End Function
            
            ''' <summary>
            ''' Makes every row the table creates a spFOAAATrnBatchProcessCSHRow, which is what lets
            ''' the CType casts in this class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spFOAAATrnBatchProcessCSHRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spFOAAATrnBatchProcessCSHRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so that ordinary RowChanged subscribers are notified,
            ''' then the typed event is raised only if it has subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spFOAAATrnBatchProcessCSHRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessCSHRowChanged(Me, New spFOAAATrnBatchProcessCSHRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessCSHRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The changing notification fires before the change is committed, so a handler that
            ''' throws here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnBatchProcessCSHRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessCSHRowChanging(Me, New spFOAAATrnBatchProcessCSHRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessCSHRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row passed on here is already deleted, so handlers should not read its current
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnBatchProcessCSHRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessCSHRowDeleted(Me, New spFOAAATrnBatchProcessCSHRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessCSHRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spFOAAATrnBatchProcessCSHRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessCSHRowDeleting(Me, New spFOAAATrnBatchProcessCSHRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessCSHRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row from the collection directly instead of marking it
            ''' deleted, so no row is kept for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovespFOAAATrnBatchProcessCSHRow(ByVal row As spFOAAATrnBatchProcessCSHRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same procedure as the LorvoVexMasterExtDataTable schema hook; only the fixed
            ''' tableTypeName value differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A separate DsProGenBo instance is created on each call, used only for its
                ' Namespace and schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maxOccurs in the schema object model.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required after the optional XSD content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName names this table class, so each table's XML type can be
                ' told apart.
                attribute2.FixedValue = "spFOAAATrnBatchProcessCSHDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already holds schemas under the
                ' DataSet's target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Resetting s2 before each candidate keeps the length comparison
                            ' exact.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is the cheap first test; only then are the bytes
                            ' compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first differing pair
                                ' of bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the method returns
                                ' without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path out of the Try, including the
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No equal schema was found, so the DataSet schema is added to xs before the type
                ' is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
