' Defines typed DataTable classes nested in the DsProBndBo DataSet: each gives typed add, remove
' and new-row helpers, a typed indexer and typed change events that wrap the base DataTable
' events. Row creation goes through NewRow, which the base DataTable routes to NewRowFromBuilder,
' so rows made by a table are of its typed row class and the casts in the helpers and event
' raisers hold. Clone and the serialization constructor call InitVars after the base work, so
' per-table cached state is set again on the new instance. GetTypedTableSchema is the XML schema
' provider. It describes a table as inline schema content followed by one diffgram element, and it
' adds the DataSet's schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_ECLUpdateMstSPPIDataTable
            Inherits TypedTableBase(Of sp_ECLUpdateMstSPPIRow)
            
            ''' <summary>
            ''' The base Clone copies the structure by calling CreateInstance, so the cast to this
            ''' typed class succeeds. InitVars then runs on the copy, not on the source table.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_ECLUpdateMstSPPIDataTable = CType(MyBase.Clone, sp_ECLUpdateMstSPPIDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a blank table of the same type, as in
            ''' Clone. It must return this typed class, or the cast in Clone fails.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_ECLUpdateMstSPPIDataTable()
            End Function
            
            ''' <summary>
            ''' The body is empty because the table caches no column fields, so nothing has to be
            ''' set again after Clone or deserialization.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' The body is empty, so no columns are defined. A column added here would also need
            ''' caching in InitVars to survive Clone and deserialization.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not in Rows until it is added. The cast cannot fail
            ''' because NewRow builds the row through NewRowFromBuilder.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_ECLUpdateMstSPPIRow() As sp_ECLUpdateMstSPPIRow
                Return CType(Me.NewRow,sp_ECLUpdateMstSPPIRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow delegates here, which is why every row this table creates is of the
            ''' typed class.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_ECLUpdateMstSPPIRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, and it must name the same class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_ECLUpdateMstSPPIRow)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base runs first, so plain RowChanged handlers see the change before the
                ' typed event fires.
                MyBase.OnRowChanged(e)
                ' Wraps the row and its action in the typed event args; the cast holds because
                ' rows of this table come from NewRowFromBuilder.
                RaiseEvent sp_ECLUpdateMstSPPIRowChanged(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Fires before the change is applied, so handlers see the row in its pre-change
                ' state.
                RaiseEvent sp_ECLUpdateMstSPPIRowChanging(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Fires after a row is marked deleted, so reading its current values at this point
                ' will fail.
                RaiseEvent sp_ECLUpdateMstSPPIRowDeleted(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires before the deletion, while the row's values can still be read.
                RaiseEvent sp_ECLUpdateMstSPPIRowDeleting(Me, New sp_ECLUpdateMstSPPIRowChangeEvent(CType(e.Row,sp_ECLUpdateMstSPPIRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_ECLUpdateMstSPPIRow(ByVal row As sp_ECLUpdateMstSPPIRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so no
                ' deletion is left for a later update; use the row's Delete method for that.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table. It also makes
            ''' sure the DataSet's schema is in xs, adding it at most once when an identical copy is
            ''' present.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and serializable schema.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' Allows zero to unbounded elements from the XML Schema namespace, with
                ' Decimal.MaxValue standing for unbounded; lax processing validates them only
                ' where a schema is known.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires the diffgram element exactly once: MinOccurs is 1 and MaxOccurs keeps
                ' its default of 1.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table class name,
                ' so a reader can map the XML back to this table type.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_ECLUpdateMstSPPIDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already under the same target namespace are candidates, and each is
                ' compared by its serialized bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate, so its length and bytes
                            ' describe only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule a schema out without a byte scan; for example,
                            ' 1200 bytes against 1180 skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end. With equal
                                ' lengths, both streams reach their end together.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equals Length only if every byte matched; a mismatch at
                                ' byte 40 leaves Position at 41 and the search goes on.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return, so both streams are
                        ' closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte; a
                ' differing schema with the same namespace is added next to the existing one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_PSECL_UpdateMstDataTable
            Inherits TypedTableBase(Of sp_PSECL_UpdateMstRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so any columns and constraints set up there
            ''' are applied as one initialization.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_PSECL_UpdateMst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table but overrides case sensitivity, locale and
            ''' namespace only where they differ from its DataSet, so matching values keep following
            ''' the DataSet. The source table must belong to a DataSet, since table.DataSet is read
            ''' without a check.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, not by object identity.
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
            ''' The base constructor restores the schema and rows from the serialized data, and only
            ''' then does InitVars run on the restored table.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_PSECL_UpdateMstRow
                Get
                    ' Valid indexes run from 0 to Count minus 1, and an index outside that range
                    ' throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_PSECL_UpdateMstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event passes the row, already cast to the typed row class, along with its
            ''' DataRowAction.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_PSECL_UpdateMstRowChanging As sp_PSECL_UpdateMstRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_PSECL_UpdateMstRowChanged As sp_PSECL_UpdateMstRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_PSECL_UpdateMstRowDeleting As sp_PSECL_UpdateMstRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_PSECL_UpdateMstRowDeleted As sp_PSECL_UpdateMstRowChangeEventHandler
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_PSECL_UpdateMstRow(ByVal row As sp_PSECL_UpdateMstRow)
                ' The row must come from this table's NewRow and be detached; adding a row that is
                ' already in the table throws.
                Me.Rows.Add(row)
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_PSECL_UpdateMstRow() As sp_PSECL_UpdateMstRow
                Dim rowsp_PSECL_UpdateMstRow As sp_PSECL_UpdateMstRow = CType(Me.NewRow,sp_PSECL_UpdateMstRow)
                ' A zero-length array sets no column, so every column keeps its default value
                ' before the row is appended.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_PSECL_UpdateMstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_PSECL_UpdateMstRow)
                Return rowsp_PSECL_UpdateMstRow
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast relies on CreateInstance returning this class. InitVars then runs on
                ' the copy.
                Dim cln As sp_PSECL_UpdateMstDataTable = CType(MyBase.Clone, sp_PSECL_UpdateMstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Supplies a blank typed instance whenever the base table builds a copy.
                Return New sp_PSECL_UpdateMstDataTable()
            End Function
            
            ''' <summary>
            ''' The body is empty: there are no column fields to cache after cloning or
            ''' deserialization.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' The body is empty, so the constructor's BeginInit/EndInit pair brackets no column
            ''' setup.
            ''' </summary>
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_PSECL_UpdateMstRow() As sp_PSECL_UpdateMstRow
                ' The returned row is detached, so it only shows in Count or the indexer after
                ' Addsp_PSECL_UpdateMstRow is called.
                Return CType(Me.NewRow,sp_PSECL_UpdateMstRow)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The only place rows of this table are built, which keeps every later cast to the
                ' typed row valid.
                Return New sp_PSECL_UpdateMstRow(builder)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Must agree with the class built in NewRowFromBuilder.
                Return GetType(sp_PSECL_UpdateMstRow)
            End Function
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Raised after the base handlers, with the row and action wrapped in the typed
                ' args.
                RaiseEvent sp_PSECL_UpdateMstRowChanged(Me, New sp_PSECL_UpdateMstRowChangeEvent(CType(e.Row,sp_PSECL_UpdateMstRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Runs before the base applies the change, after the untyped handlers have run.
                RaiseEvent sp_PSECL_UpdateMstRowChanging(Me, New sp_PSECL_UpdateMstRowChangeEvent(CType(e.Row,sp_PSECL_UpdateMstRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row is marked deleted, so its current values can no longer be
                ' read.
                RaiseEvent sp_PSECL_UpdateMstRowDeleted(Me, New sp_PSECL_UpdateMstRowChangeEvent(CType(e.Row,sp_PSECL_UpdateMstRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Handlers still see the row's values here, before it is marked deleted.
                RaiseEvent sp_PSECL_UpdateMstRowDeleting(Me, New sp_PSECL_UpdateMstRowChangeEvent(CType(e.Row,sp_PSECL_UpdateMstRow), e.Action))
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_PSECL_UpdateMstRow(ByVal row As sp_PSECL_UpdateMstRow)
                ' Removes the row outright, with no Deleted state left for an adapter update.
                Me.Rows.Remove(row)
            End Sub
            
            <Diagnostics.DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_PSECL_UpdateMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once and then compared against each
                        ' candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the type is
                                    ' returned without adding a duplicate.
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
                ' Adds the schema when no identical copy was found, so a second call with the same
                ' set takes the early return instead.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
