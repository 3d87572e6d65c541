' Defines typed ADO.NET table classes nested in the DsProGenBo DataSet, so callers work with typed
' rows, typed change events and typed column accessors instead of raw DataRow and DataColumn
' objects. The pv_LorvoVexPositionTrnSelectUnSettleTrn table here supplies its row type, forwards
' base row events as typed events, removes rows, and builds the XML schema type used when the
' table is serialized. The spFOAAATrnBatchProcessEQTAvg table holds six columns keyed by
' qTempTrnID. InitClass creates those columns, and InitVars rebinds the cached column fields by
' name after cloning or deserialization. The column fields must always match the table's Columns
' collection, or the typed accessors return stale or Nothing columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Reports the typed row class so that base DataTable code which creates row arrays
            ''' produces arrays of this class rather than plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the untyped RowChanged handlers run, then raises the same
            ''' change again with the row cast to the typed class. RaiseEvent does nothing when
            ''' there are no subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs the base RowChanging handlers before the typed event, so both groups of
            ''' listeners see the proposed change before it is committed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raises the typed deleted event after the base one. The row passed along is already
            ''' in the Deleted state, so reading its current values throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raises the typed deleting event after the base handlers, while the row still holds
            ''' its values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove deletes the row and accepts that deletion at once, so no
            ''' pending delete is left for a later database update. Use the row's Delete method
            ''' instead when the deletion has to be saved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removepv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider method for this table. It returns a complex type
            ''' made of lax wildcards plus fixed attributes that name the DataSet namespace and this
            ''' table class. It also makes sure the DataSet's own schema is present in xs, adding it
            ''' only when no byte-identical copy is found there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and serializable
                ' schema. It holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' which carry the inline schema that a DataTable writes ahead of its data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the XmlSchema object model's way of expressing an unbounded
                ' maxOccurs, so zero to many schema elements are accepted.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, because MaxOccurs is left at its default of 1. That element carries
                ' the row data and its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed values let a reader tell which DataSet namespace and which table class
                ' the serialized content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already holds schemas for the same target
                ' namespace. Otherwise the schema is added below without a search.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Each schema is serialized to bytes so that candidates can be compared by
                    ' content rather than by object identity.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from trailing the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. For example, a 1200-byte
                            ' DataSet schema is never byte-compared against a 1180-byte candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read one byte at a time in step, and the loop
                                ' stops at the end of s1 or at the first pair of bytes that
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as finding the same schema
                                ' already in xs, so the type is returned without adding a
                                ' duplicate that could clash in the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early Return as well as on
                        ' the normal path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the target namespace or when no candidate matched.
                ' Adding the schema lets the returned type's consumers resolve the DataSet's
                ' declarations.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spFOAAATrnBatchProcessEQTAvgDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFOAAATrnBatchProcessEQTAvgRow)
            
            ''' <summary>
            ''' Holds the cached qTempTrnID column, the table's primary key. It stays Nothing until
            ''' InitClass or InitVars runs, and the same holds for the other column fields below.
            ''' </summary>
            Private columnqTempTrnID As Global.System.Data.DataColumn
            
            Private columnqUploadID As Global.System.Data.DataColumn
            
            Private columnMsg As Global.System.Data.DataColumn
            
            Private columnErrMsg As Global.System.Data.DataColumn
            
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its full schema. BeginInit and EndInit bracket InitClass
            ''' so that column and constraint setup is finished as one unit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are added. It is the name under which
                ' the table is found in a DataSet and written to XML.
                Me.TableName = "spFOAAATrnBatchProcessEQTAvg"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table. It copies no columns and no
            ''' rows. table.DataSet must not be Nothing, because its properties are read for
            ''' comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the owning DataSet's value.
                ' Otherwise this table keeps inheriting the DataSet-level setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name. Two
                ' cultures with the same name therefore count as equal.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then binds the cached column fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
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
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids in design tools. It returns the
            ''' total number of rows, including rows in the Deleted state.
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
            ''' Indexes the Rows collection from 0 to Count - 1 and casts the result to the typed
            ''' row. An out-of-range index throws from the underlying collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnBatchProcessEQTAvgRow
                Get
                    Return CType(Me.Rows(index),spFOAAATrnBatchProcessEQTAvgRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed change events are raised from the OnRow overrides below, each one after
            ''' the matching base DataTable event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowChanging As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowChanged As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowDeleting As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowDeleted As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewspFOAAATrnBatchProcessEQTAvgRow on this table and must not
            ''' already belong to a table, or Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnBatchProcessEQTAvgRow(ByVal row As spFOAAATrnBatchProcessEQTAvgRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnBatchProcessEQTAvgRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnBatchProcessEQTAvgRow
                Dim rowspFOAAATrnBatchProcessEQTAvgRow As spFOAAATrnBatchProcessEQTAvgRow = CType(Me.NewRow,spFOAAATrnBatchProcessEQTAvgRow)
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                ' Setting ItemArray on the detached row checks each value against its column's
                ' type and length before the row joins the table.
                rowspFOAAATrnBatchProcessEQTAvgRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspFOAAATrnBatchProcessEQTAvgRow)
                Return rowspFOAAATrnBatchProcessEQTAvgRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnBatchProcessEQTAvgRow
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnBatchProcessEQTAvgRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spFOAAATrnBatchProcessEQTAvgDataTable = CType(MyBase.Clone,spFOAAATrnBatchProcessEQTAvgDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spFOAAATrnBatchProcessEQTAvgDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New Global.System.Data.DataColumn("qUploadID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New Global.System.Data.DataColumn("Msg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New Global.System.Data.DataColumn("ErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                ' PassFlag is the only Integer column, so MaxLength is not set for it below.
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The final True argument makes this unique constraint the table's primary key,
                ' and FindByqTempTrnID depends on that.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' qTempTrnID rejects DBNull, so every row must carry a key. Unique restates the
                ' rule already enforced by Constraint1.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' Values up to 19 characters are accepted, so a 20-character qTempTrnID is
                ' rejected when it is assigned.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Int32.MaxValue, which leaves Msg and ErrMsg with no practical
                ' length limit.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnBatchProcessEQTAvgRow() As spFOAAATrnBatchProcessEQTAvgRow
                Return CType(Me.NewRow,spFOAAATrnBatchProcessEQTAvgRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spFOAAATrnBatchProcessEQTAvgRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells base DataTable code that builds row arrays to use the typed row class for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spFOAAATrnBatchProcessEQTAvgRow)
            End Function
            
            ''' <summary>
            ''' Base RowChanged handlers run first, and then the typed event carries the same action
            ''' with the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spFOAAATrnBatchProcessEQTAvgRowChanged(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. Both the base and the typed handlers see the row
            ''' before its new values take effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spFOAAATrnBatchProcessEQTAvgRowChanging(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires after the row is marked Deleted, so handlers can read the row's state but not
            ''' its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spFOAAATrnBatchProcessEQTAvgRowDeleted(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
