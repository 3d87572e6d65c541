' Two typed DataTable classes live inside the DsProGenFo dataset: one holds five required columns
' keyed by the qExtCode/SourceType pair, and the other caches a column for sErrMsg. Each table
' creates its columns in InitClass when it is first constructed. The clone and deserialization
' paths rebind the cached column fields by name through InitVars, so the *Column properties point
' at the instance's own columns. Row add, find and remove members cast between plain DataRow and
' the typed row class, and the row-change overrides forward base notifications as typed events.
' The shared GetTypedTableSchema supplies an XML schema type for serialization and adds the
' dataset schema to the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute directs XML serialization to the shared
        ''' GetTypedTableSchema method below. Serializers therefore get this table's schema type
        ''' from that method instead of reflecting over its public members.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FoCTMMapFundPdfDataTable
            Inherits TypedTableBase(Of FoCTMMapFundPdfRow)
            
            ''' <summary>
            ''' These are cached references to the table's columns. InitClass sets them for a new
            ''' table, and InitVars re-reads them by name after cloning or deserialization. The
            ''' *Column properties return them so callers avoid string lookups.
            ''' </summary>
            Private columnqExtCode As DataColumn
            
            Private columnSourceType As DataColumn
            
            Private columnqLocalCode As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCTMMapFundPdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExtCodeColumn() As DataColumn
                Get
                    Return Me.columnqExtCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn() As DataColumn
                Get
                    Return Me.columnSourceType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLocalCodeColumn() As DataColumn
                Get
                    Return Me.columnqLocalCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMMapFundPdfRow
                Get
                    Return CType(Me.Rows(index),FoCTMMapFundPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The OnRow* overrides below raise these typed events after the base handlers run.
            ''' Each event carries the row cast to FoCTMMapFundPdfRow together with its
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowChanging As FoCTMMapFundPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowChanged As FoCTMMapFundPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowDeleting As FoCTMMapFundPdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowDeleted As FoCTMMapFundPdfRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCTMMapFundPdfRow(ByVal row As FoCTMMapFundPdfRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCTMMapFundPdfRow(ByVal qExtCode As String, ByVal SourceType As String, ByVal qLocalCode As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCTMMapFundPdfRow
                Dim rowFoCTMMapFundPdfRow As FoCTMMapFundPdfRow = CType(Me.NewRow,FoCTMMapFundPdfRow)
                Dim columnValuesArray() As Object = New Object() {qExtCode, SourceType, qLocalCode, KeyInDate, KeyInBy}
                rowFoCTMMapFundPdfRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFoCTMMapFundPdfRow)
                Return rowFoCTMMapFundPdfRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqExtCodeSourceType(ByVal qExtCode As String, ByVal SourceType As String) As FoCTMMapFundPdfRow
                Return CType(Me.Rows.Find(New Object() {qExtCode, SourceType}),FoCTMMapFundPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As FoCTMMapFundPdfDataTable = CType(MyBase.Clone,FoCTMMapFundPdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoCTMMapFundPdfDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqExtCode = MyBase.Columns("qExtCode")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnqLocalCode = MyBase.Columns("qLocalCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqExtCode = New DataColumn("qExtCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExtCode)
                Me.columnSourceType = New DataColumn("SourceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                Me.columnqLocalCode = New DataColumn("qLocalCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLocalCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument makes qExtCode plus SourceType the primary key.
                ' Rows.Find in FindByqExtCodeSourceType depends on that key, and a repeated pair
                ' is rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqExtCode, Me.columnSourceType}, true))
                ' None of the five columns accepts DBNull. String lengths are capped at 50
                ' characters for qExtCode, SourceType and KeyInBy, and at 15 for qLocalCode.
                Me.columnqExtCode.AllowDBNull = false
                Me.columnqExtCode.MaxLength = 50
                Me.columnSourceType.AllowDBNull = false
                Me.columnSourceType.MaxLength = 50
                Me.columnqLocalCode.AllowDBNull = false
                Me.columnqLocalCode.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCTMMapFundPdfRow() As FoCTMMapFundPdfRow
                Return CType(Me.NewRow,FoCTMMapFundPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FoCTMMapFundPdfRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoCTMMapFundPdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so plain DataTable.RowChanged subscribers are
                ' notified. The check on the event's backing field skips building the typed event
                ' args when nothing is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCTMMapFundPdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapFundPdfRowChanged(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This runs before a change is applied. The base handler runs first, and the typed
                ' Changing event is raised only when a handler is attached.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCTMMapFundPdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapFundPdfRowChanging(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After a deletion the base handler runs first, and the typed Deleted event is
                ' raised only when a handler is attached.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCTMMapFundPdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapFundPdfRowDeleted(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Before a deletion the base handler runs first, and the typed Deleting event is
                ' raised only when a handler is attached.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCTMMapFundPdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapFundPdfRowDeleting(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMMapFundPdfRow(ByVal row As FoCTMMapFundPdfRow)
                ' Rows.Remove deletes the row and accepts the deletion at once, unlike row.Delete,
                ' which only marks the row. A later update therefore never sees this row as a
                ' pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenFo = New DsProGenFo()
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
                attribute2.FixedValue = "FoCTMMapFundPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added only when the set holds no byte-identical schema for
                ' the same target namespace. Comparing serialized bytes catches two separately
                ' created schema objects that are equal.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' The second stream is cleared on each pass so that bytes from an
                            ' earlier candidate schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without a
                            ' byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and stops at the first
                                ' mismatch or at the end. If two 400-byte outputs are identical,
                                ' s1 ends at position 400, which equals its length, so the type is
                                ' returned without adding the schema. A difference at any byte
                                ' leaves the position short of the length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return, on a normal
                        ' exit and on an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Control reaches this point when the set has no schema for the namespace or no
                ' identical copy was found, and the dataset schema is then added to the caller's
                ' set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_MIDENOCustodianUploadProcessDataTable
            Inherits TypedTableBase(Of sp_MIDENOCustodianUploadProcessRow)
            
            ''' <summary>
            ''' This caches a reference to the sErrMsg column for sErrMsgColumn. InitClass sets it
            ''' for a new table and InitVars re-reads it after deserialization.
            ''' </summary>
            Private columnsErrMsg As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_MIDENOCustodianUploadProcess"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sErrMsgColumn() As DataColumn
                Get
                    Return Me.columnsErrMsg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_MIDENOCustodianUploadProcessRow
                Get
                    Return CType(Me.Rows(index),sp_MIDENOCustodianUploadProcessRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This typed Changing event carries each row cast to
            ''' sp_MIDENOCustodianUploadProcessRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_MIDENOCustodianUploadProcessRowChanging As sp_MIDENOCustodianUploadProcessRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
