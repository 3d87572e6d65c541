' Defines strongly typed ADO.NET table classes nested in the DsProGenBo DataSet. Each table builds
' its columns and key constraint, hands out typed rows, and re-raises the base DataTable row
' events as typed events. Rows reach a table either through the typed Add overloads, which fill
' ItemArray in column order, or through NewRow, which the base table routes to NewRowFromBuilder.
' Column fields are filled by InitClass in the public constructor and re-read by name through
' InitVars after cloning or deserialization, so both must name the same columns.
' GetTypedTableSchema supplies the XML schema type for a table and adds the DataSet schema to the
' caller's set unless a matching copy is already registered under that namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Data


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Tells the base TypedTableBase which concrete row class this table holds, so its
            ''' typed enumeration and casts match the rows the table creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain DataTable RowChanged subscribers see the
                ' change before typed ones; the typed event is raised only when a handler is
                ' attached, which avoids building the wrapper event object otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me.pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row class, and e.Action is passed through
                    ' unchanged so handlers can tell an add from a change or commit.
                    RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same forwarding as OnRowChanged, but for the notification raised before the row
                ' change is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after a delete has been applied, so the row handed to typed handlers may
                ' no longer expose its current column values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the delete takes effect, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting(Me, New pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent(CType(e.Row,pv_LorvoVexPositionTrnSelectUnSettleTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removepv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                ' Rows.Remove takes the row out of the table outright instead of marking it
                ' Deleted, so no pending delete is kept for a later AcceptChanges or adapter
                ' update; row.Delete is the call that keeps one.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of any XML Schema content
            ''' followed by a diffgram element, plus fixed namespace and tableTypeName attributes
            ''' that tie the XML back to the DataSet and this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A separate DsProGenBo instance supplies the DataSet namespace and its full
                ' serializable schema; it is used for nothing else.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema
                ' elements, including none, come first; Lax processing validates them only when a
                ' matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The element in the DataSet diffgram namespace must appear at least once; it
                ' carries the row data, again validated only where a schema is available.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is what gets registered, not a per-table one, so every
                ' table of the DataSet leads to the same schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is only needed when the set already holds schemas for the same
                ' target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate schema in the
                        ' set is then written into s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 drops the previous candidate's bytes so its length
                            ' reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match without reading any bytes; for
                            ' example, a 1200-byte s1 against a 1180-byte s2 goes straight to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per pass, until s1 is
                                ' exhausted or a byte pair differs; the condition itself does the
                                ' reading, so the loop body is empty.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match with this candidate.
                                If (s1.Position = s1.Length) Then
                                    ' The matching schema is already in the set, so the type is
                                    ' returned without adding the DataSet schema a second time.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every way out, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or no schema for that namespace was registered
                ' yet.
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
            ''' Column fields give typed access without name lookups; InitClass sets them when the
            ''' table is built, and InitVars rebinds them after Clone or deserialization.
            ''' </summary>
            Private columnqTempTrnID As Global.System.Data.DataColumn
            
            Private columnqUploadID As Global.System.Data.DataColumn
            
            Private columnMsg As Global.System.Data.DataColumn
            
            Private columnErrMsg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PassFlag is the only Integer column; all other columns of this table hold strings.
            ''' </summary>
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set first; BeginInit and EndInit bracket InitClass so the
                ' columns and constraint are applied as one initialization step.
                MyBase.New
                Me.TableName = "spFOAAATrnBatchProcessEQTAvg"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's value; otherwise this table keeps inheriting them from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, that is by culture name.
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
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only has to rebind the column fields by name.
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
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnBatchProcessEQTAvgRow
                Get
                    ' The index runs from 0 to Count - 1; anything outside that range throws from
                    ' the Rows collection.
                    Return CType(Me.Rows(index),spFOAAATrnBatchProcessEQTAvgRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowChanging As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowChanged As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnBatchProcessEQTAvgRowDeleted As spFOAAATrnBatchProcessEQTAvgRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnBatchProcessEQTAvgRow(ByVal row As spFOAAATrnBatchProcessEQTAvgRow)
                ' The row must come from this table, for example from
                ' NewspFOAAATrnBatchProcessEQTAvgRow; adding a row that belongs to another table,
                ' or adding one twice, throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnBatchProcessEQTAvgRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnBatchProcessEQTAvgRow
                ' Values are assigned by position, so their order must follow InitClass:
                ' qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID. For example ("T1",
                ' "U9", "ok", "", 1, "M3") puts 1 into PassFlag. A null or duplicate qTempTrnID is
                ' rejected by AllowDBNull or the unique key.
                Dim rowspFOAAATrnBatchProcessEQTAvgRow As spFOAAATrnBatchProcessEQTAvgRow = CType(Me.NewRow,spFOAAATrnBatchProcessEQTAvgRow)
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                rowspFOAAATrnBatchProcessEQTAvgRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspFOAAATrnBatchProcessEQTAvgRow)
                Return rowspFOAAATrnBatchProcessEQTAvgRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnBatchProcessEQTAvgRow
                ' Rows.Find searches by the primary key that InitClass sets on qTempTrnID and
                ' returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnBatchProcessEQTAvgRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' InitVars rebinds the column fields to the columns the clone actually holds,
                ' looked up by name, before the copy is returned.
                Dim cln As spFOAAATrnBatchProcessEQTAvgDataTable = CType(MyBase.Clone,spFOAAATrnBatchProcessEQTAvgDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone create this typed class instead of a plain
                ' DataTable.
                Return New spFOAAATrnBatchProcessEQTAvgDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name lookup that finds no column leaves the field Nothing rather than
                ' throwing, so a column renamed in InitClass must be renamed here as well.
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
                ' Column order here fixes the ItemArray positions used by the Add overload; every
                ' column is mapped as an XML element, so each value becomes a child element in XML
                ' output.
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
                ' The unique constraint on qTempTrnID is flagged as the primary key, which is what
                ' FindByqTempTrnID searches by.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' String length limits are 19 for qTempTrnID, 50 for qUploadID and 100 for
                ' qMasterID; Msg and ErrMsg get Integer.MaxValue, which leaves them effectively
                ' unlimited.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnBatchProcessEQTAvgRow() As spFOAAATrnBatchProcessEQTAvgRow
                ' NewRow only creates a detached row with this table's schema; the row joins the
                ' table after AddspFOAAATrnBatchProcessEQTAvgRow or Rows.Add.
                Return CType(Me.NewRow,spFOAAATrnBatchProcessEQTAvgRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, so each row the table builds is of the typed row
                ' class.
                Return New spFOAAATrnBatchProcessEQTAvgRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Must name the same class that NewRowFromBuilder constructs, so base casts to the
                ' row type succeed.
                Return GetType(spFOAAATrnBatchProcessEQTAvgRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base subscribers are notified first; the typed event then gets the cast row and
                ' the unchanged action.
                MyBase.OnRowChanged(e)
                If (Not (Me.spFOAAATrnBatchProcessEQTAvgRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessEQTAvgRowChanged(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row change is applied, with the same cast row and action that
                ' OnRowChanged passes on.
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnBatchProcessEQTAvgRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessEQTAvgRowChanging(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the delete is applied, so handlers may not be able to read current
                ' values from the row they receive.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnBatchProcessEQTAvgRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnBatchProcessEQTAvgRowDeleted(Me, New spFOAAATrnBatchProcessEQTAvgRowChangeEvent(CType(e.Row,spFOAAATrnBatchProcessEQTAvgRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
