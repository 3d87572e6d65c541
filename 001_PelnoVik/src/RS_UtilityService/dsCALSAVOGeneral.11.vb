' Part of a typed DataSet that nests three strongly typed DataTable classes, each binding the base
' table to its own row type. The event overrides let the base DataTable raise its own row events
' first and then raise a typed event carrying the cast row and action, but only when a handler is
' attached. Each table's shared GetTypedTableSchema builds an XML complex type that wraps the
' DataSet schema and diffgram content. It adds the DataSet schema to the caller's XmlSchemaSet
' only when no byte-identical schema with the same target namespace is already there. The
' constructors set the table name and run InitClass between BeginInit and EndInit, so column setup
' finishes before the table is used.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _CollateParamSettingDataTable
            Inherits Global.System.Data.TypedTableBase(Of _CollateParamSettingRow)
            
            ''' <summary>
            ''' Tells the TypedTableBase machinery which DataRow subclass this table holds, so rows
            ''' it creates and enumerates can be cast to _CollateParamSettingRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_CollateParamSettingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so the untyped RowChanged event fires before the typed
                ' one; both see the row after the change is applied.
                MyBase.OnRowChanged(e)
                ' The compiler-backed event field is Nothing when no handler is attached, so the
                ' typed event args are only built when someone listens.
                If (Not (Me._CollateParamSettingRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row; this always succeeds because GetRowType
                    ' makes every row in this table a _CollateParamSettingRow.
                    RaiseEvent _CollateParamSettingRowChanged(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed, so typed handlers see the row in its
                ' pre-change state.
                MyBase.OnRowChanging(e)
                If (Not (Me._CollateParamSettingRowChangingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamSettingRowChanging(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked deleted; reading current values from such a row
                ' throws, so handlers should use original-version values.
                MyBase.OnRowDeleted(e)
                If (Not (Me._CollateParamSettingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _CollateParamSettingRowDeleted(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me._CollateParamSettingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _CollateParamSettingRowDeleting(Me, New _CollateParamSettingRowChangeEvent(CType(e.Row,_CollateParamSettingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_CollateParamSettingRow(ByVal row As _CollateParamSettingRow)
                ' DataRowCollection.Remove deletes the row and accepts the change at once, so the
                ' row leaves the table with no Deleted state for a data adapter to send to a
                ' database.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute, so XML serialization calls it to get this
            ''' table's schema type and to make sure the owning DataSet schema is in the set it
            ''' passes in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is built only to read its Namespace and its
                ' serializable schema; no rows are involved.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard admits any number of elements from the XML Schema namespace,
                ' which is where the inline DataSet schema goes.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard is the diffgram payload that carries row data and row states.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 means exactly one diffgram
                ' element is expected.
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates wildcard content only where a matching schema is
                ' available, and otherwise accepts it.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values let a reader confirm the serialized table belongs to this
                ' DataSet's namespace and table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_CollateParamSettingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is fetched once and reused for both the duplicate check and
                ' the final Add.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is not yet in the set, there is nothing to compare against
                ' and the code goes straight to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1; each existing schema is
                        ' then serialized into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        ' Only schemas with the same target namespace are candidates for being an
                        ' identical copy.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate so bytes from an earlier, longer
                            ' schema do not remain past the new write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first test; schemas of different byte length
                            ' can never match, so the byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because Write leaves each position at
                                ' its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares byte by byte until s1 is exhausted or a pair differs;
                                ' for two 500-byte streams that differ at index 10, ReadByte
                                ' advances both to position 11 and the loop stops there.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set and is not added again.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside Try still runs the Finally block, so
                                    ' both streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether a match returns early, the
                        ' loop ends, or a Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema exists; if a different schema with the same
                ' namespace exists, this adds a second one beside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_CollateParamInsertUpdateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CollateParamInsertUpdateRow)
            
            ''' <summary>
            ''' Sets the table name and then runs InitClass between BeginInit and EndInit, so
            ''' initialization-time validation waits until setup is done.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CollateParamInsertUpdate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table; table.DataSet must not be Nothing, because
            ''' its properties are read in the comparisons below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's value, so otherwise this table keeps inheriting from
                ' whichever DataSet holds it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name string rather than by object reference.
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
            ''' Deserialization constructor; the base rebuilds the table from the stream, then
            ''' InitVars rebinds any column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CollateParamInsertUpdateRow
                Get
                    ' The index goes straight to Rows, so an out-of-range index throws from the
                    ' collection; the cast holds because every row is of this type.
                    Return CType(Me.Rows(index),sp_CollateParamInsertUpdateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events are raised from the OnRow overrides below, after the base DataTable
            ''' events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CollateParamInsertUpdateRowChanging As sp_CollateParamInsertUpdateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CollateParamInsertUpdateRowChanged As sp_CollateParamInsertUpdateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CollateParamInsertUpdateRowDeleting As sp_CollateParamInsertUpdateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CollateParamInsertUpdateRowDeleted As sp_CollateParamInsertUpdateRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CollateParamInsertUpdateRow(ByVal row As sp_CollateParamInsertUpdateRow)
                ' The row must have come from this table's NewRow; adding a row that belongs to
                ' another table, or that is already added, throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CollateParamInsertUpdateRow() As sp_CollateParamInsertUpdateRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid.
                Dim rowsp_CollateParamInsertUpdateRow As sp_CollateParamInsertUpdateRow = CType(Me.NewRow,sp_CollateParamInsertUpdateRow)
                ' A zero-length ItemArray sets no column values; this table adds no columns in
                ' InitClass, so there is nothing to fill.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_CollateParamInsertUpdateRow.ItemArray = columnValuesArray
                ' The row is attached to the table before it is returned, so callers receive a row
                ' already in Added state.
                Me.Rows.Add(rowsp_CollateParamInsertUpdateRow)
                Return rowsp_CollateParamInsertUpdateRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure through CreateInstance, so the result is of
                ' this typed class and the cast succeeds.
                Dim cln As sp_CollateParamInsertUpdateDataTable = CType(MyBase.Clone,sp_CollateParamInsertUpdateDataTable)
                ' Rebinds column fields on the copy; without it they would still be unset on the
                ' new instance.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone and Copy produce this typed table instead of
                ' a plain DataTable.
                Return New sp_CollateParamInsertUpdateDataTable()
            End Function
            
            ''' <summary>
            ''' Declares no column fields, so there is nothing to rebind after cloning or
            ''' deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns, so rows in this table hold no values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CollateParamInsertUpdateRow() As sp_CollateParamInsertUpdateRow
                ' The row is created detached; it enters the table only when passed to
                ' Addsp_CollateParamInsertUpdateRow.
                Return CType(Me.NewRow,sp_CollateParamInsertUpdateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this hook, which is what makes every row in this table an
                ' sp_CollateParamInsertUpdateRow.
                Return New sp_CollateParamInsertUpdateRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, matching the instances
                ' NewRowFromBuilder creates.
                Return GetType(sp_CollateParamInsertUpdateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as the other table: base RowChanged event first, then the typed event
                ' only when it has a handler.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_CollateParamInsertUpdateRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_CollateParamInsertUpdateRowChanged(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Pre-change notification; handlers see the row before the proposed values are
                ' applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_CollateParamInsertUpdateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CollateParamInsertUpdateRowChanging(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After deletion, current-version values can no longer be read from the row.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_CollateParamInsertUpdateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CollateParamInsertUpdateRowDeleted(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Pre-deletion notification while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CollateParamInsertUpdateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CollateParamInsertUpdateRowDeleting(Me, New sp_CollateParamInsertUpdateRowChangeEvent(CType(e.Row,sp_CollateParamInsertUpdateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CollateParamInsertUpdateRow(ByVal row As sp_CollateParamInsertUpdateRow)
                ' Removes the row at once instead of marking it Deleted, so no deletion is left
                ' pending for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema logic as the other table's GetTypedTableSchema; only the fixed
            ''' tableTypeName value differs, so a change to one method likely needs to be made in
            ''' both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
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
                ' This fixed value is what ties the produced XML type to this particular table
                ' class.
                attribute2.FixedValue = "sp_CollateParamInsertUpdateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dedupe check keeps repeated schema requests from adding the same DataSet
                ' schema to the set again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The short-circuit on position matters: ReadByte is only called
                                ' while s1 has bytes left.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Adds the DataSet schema when no byte-identical copy is already in the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSqlEnqCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSqlEnqCalsavoRow)
            
            ''' <summary>
            ''' Each private field holds one DataColumn of this table, so they can be reached only
            ''' by this class's own members.
            ''' </summary>
            Private columnqEnqScriptID As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnEnqSelect As Global.System.Data.DataColumn
            
            Private columnEnqCondition As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the column of this table named by the field; its contents are not interpreted
            ''' by the code here.
            ''' </summary>
            Private columnPivotGridLayout As Global.System.Data.DataColumn
            
            Private columnStoreProcParams As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOSqlEnqCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
