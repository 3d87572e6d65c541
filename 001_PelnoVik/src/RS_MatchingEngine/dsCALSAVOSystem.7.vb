' Defines members of typed DataTables nested inside the dsCALSAVOSystem DataSet: a row-deleting
' hook, row removal and an XML schema provider for the aaDORDAVIOProductTypeCalsavo table,
' followed by the complete pBoAAAPHMSettLegSelectByCPCode table. That table has four columns, a
' primary key on qTrnCode plus qCPCode, typed add, find and remove helpers, and typed change
' events. The cached column fields are filled either by InitClass, when a table is built new, or
' by InitVars, after cloning or deserialization, and the typed accessors rely on one of the two
' having run. Each row-event override calls the base handler first and then raises a typed event
' carrying the same row and action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOProductTypeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOProductTypeCalsavoRow)
            
            ''' <summary>
            ''' The cast of e.Row assumes every row in this table is an
            ''' aaDORDAVIOProductTypeCalsavoRow, so a plain DataRow reaching this handler would
            ''' throw an InvalidCastException before the typed event is raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowDeleting(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOProductTypeCalsavoRow(ByVal row As aaDORDAVIOProductTypeCalsavoRow)
                ' Rows.Remove takes the row out at once instead of marking it Deleted as
                ' row.Delete would, so no pending deletion is left for a later data adapter
                ' update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that stands for this table. The type is a sequence of an
            ''' optional XSD block and one diffgram block, plus two fixed attributes. The dataset's
            ''' own schema is added to the caller's set unless the comparison below treats a copy
            ''' already there as matching.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                ' Zero up to Decimal.MaxValue occurrences, which is effectively unbounded, of
                ' lax-validated elements from the XML Schema namespace, so an inline schema may
                ' come before the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MaxOccurs keeps its default of 1, so together with MinOccurs 1 exactly one
                ' diffgram element must follow, and it holds the row data.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value comes from a fresh dsCALSAVOSystem, so it is always the dataset's
                ' own namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                ' The fixed table type name lets a reader of the schema match the XML back to this
                ' table class.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOProductTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's full schema is what the type's elements rely on, so it must end up
                ' in xs one way or another.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be registered, so the
                ' candidates are compared by their written bytes before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate is then
                        ' compared against that one buffer.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate so that bytes from the
                            ' previous candidate cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Bytes are read in pairs until s1 is exhausted or a pair differs.
                                ' With two 5-byte streams that differ at the third byte, the loop
                                ' stops with s1.Position at 3, which is not 5, so that candidate
                                ' is not taken as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 having reached its end is the signal for a match, and the
                                ' type is then returned without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers even when the Return inside the
                        ' loop leaves the method early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs held no schema for the namespace or when no candidate matched,
                ' so the dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAPHMSettLegSelectByCPCodeDataTable
            Inherits TypedTableBase(Of pBoAAAPHMSettLegSelectByCPCodeRow)
            
            ''' <summary>
            ''' Cached column references, which stay Nothing until InitClass or InitVars assigns
            ''' them. The typed row properties and the accessors below read these fields and never
            ''' search the column collection.
            ''' </summary>
            Private columnqCPCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnTrnDesc As DataColumn
            
            Private columnSettLeg As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns, the key constraint and
                ' the column settings are applied as one initialization batch.
                MyBase.New
                Me.TableName = "pBoAAAPHMSettLegSelectByCPCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an untyped table without creating any columns,
                ' so the column fields stay Nothing until InitVars runs. CaseSensitive, Locale and
                ' Namespace are copied only where they differ from the source table's DataSet, and
                ' otherwise this table takes them from the dataset it joins. A table with no
                ' DataSet throws a NullReferenceException here.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the fields to those columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettLegColumn() As DataColumn
                Get
                    Return Me.columnSettLeg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows in the Deleted state until AcceptChanges removes
                    ' them.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAPHMSettLegSelectByCPCodeRow
                Get
                    ' An index outside 0 to Count-1 throws from the Rows collection, and the cast
                    ' works because NewRowFromBuilder makes every row a
                    ' pBoAAAPHMSettLegSelectByCPCodeRow.
                    Return CType(Me.Rows(index),pBoAAAPHMSettLegSelectByCPCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging, before a change to a row is committed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAPHMSettLegSelectByCPCodeRowChanging As pBoAAAPHMSettLegSelectByCPCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged, after a change to a row has been committed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAPHMSettLegSelectByCPCodeRowChanged As pBoAAAPHMSettLegSelectByCPCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, while the row's values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAPHMSettLegSelectByCPCodeRowDeleting As pBoAAAPHMSettLegSelectByCPCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, and reading current values of the deleted row inside a
            ''' handler throws a DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAPHMSettLegSelectByCPCodeRowDeleted As pBoAAAPHMSettLegSelectByCPCodeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAPHMSettLegSelectByCPCodeRow(ByVal row As pBoAAAPHMSettLegSelectByCPCodeRow)
                ' The row should come from NewpBoAAAPHMSettLegSelectByCPCodeRow on this table,
                ' because DataTable refuses a row that belongs to another table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAPHMSettLegSelectByCPCodeRow(ByVal qCPCode As String, ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal SettLeg As Short) As pBoAAAPHMSettLegSelectByCPCodeRow
                ' The value order must match the column order set up in InitClass: qCPCode,
                ' qTrnCode, TrnDesc, SettLeg. Calling this with ("A", "01", "x", 1) twice throws a
                ' ConstraintException on the second Rows.Add, because the pair qTrnCode "01" and
                ' qCPCode "A" is the primary key.
                Dim rowpBoAAAPHMSettLegSelectByCPCodeRow As pBoAAAPHMSettLegSelectByCPCodeRow = CType(Me.NewRow,pBoAAAPHMSettLegSelectByCPCodeRow)
                Dim columnValuesArray() As Object = New Object() {qCPCode, qTrnCode, TrnDesc, SettLeg}
                rowpBoAAAPHMSettLegSelectByCPCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAPHMSettLegSelectByCPCodeRow)
                Return rowpBoAAAPHMSettLegSelectByCPCodeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrnCodeqCPCode(ByVal qTrnCode As String, ByVal qCPCode As String) As pBoAAAPHMSettLegSelectByCPCodeRow
                ' The key values must be passed in the constraint's column order, qTrnCode first.
                ' Find returns Nothing when no row matches, so FindByqTrnCodeqCPCode("01", "A")
                ' finds the row added as ("A", "01", ...), while swapped arguments would search
                ' for a different key.
                Return CType(Me.Rows.Find(New Object() {qTrnCode, qCPCode}),pBoAAAPHMSettLegSelectByCPCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance, and
                ' InitVars then points the clone's fields at the clone's own columns.
                Dim cln As pBoAAAPHMSettLegSelectByCPCodeDataTable = CType(MyBase.Clone,pBoAAAPHMSettLegSelectByCPCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone and Copy create this typed class and not a
                ' plain DataTable.
                Return New pBoAAAPHMSettLegSelectByCPCodeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups are by column name, and a name that is not present leaves its field
                ' as Nothing.
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnSettLeg = MyBase.Columns("SettLeg")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Adding the columns in this order fixes the ItemArray order that
                ' AddpBoAAAPHMSettLegSelectByCPCodeRow depends on.
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnSettLeg = New DataColumn("SettLeg", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettLeg)
                ' The final argument True makes qTrnCode plus qCPCode the primary key. Rows.Find
                ' depends on this key, and duplicate pairs are rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTrnCode, Me.columnqCPCode}, true))
                Me.columnqCPCode.AllowDBNull = false
                ' A ReadOnly column rejects edits to rows already in the table, so qCPCode has to
                ' be set before the row is added.
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnqTrnCode.AllowDBNull = false
                ' Strings longer than these MaxLength values, 2 for qTrnCode and 30 for TrnDesc,
                ' throw when they are assigned. SettLeg has no AllowDBNull setting, so it may stay
                ' DBNull.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAPHMSettLegSelectByCPCodeRow() As pBoAAAPHMSettLegSelectByCPCodeRow
                ' The new row is detached and gets no key check until it is passed to an Add
                ' method.
                Return CType(Me.NewRow,pBoAAAPHMSettLegSelectByCPCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Returning the typed row here is why NewRow, and every cast in this table, yields
                ' pBoAAAPHMSettLegSelectByCPCodeRow.
                Return New pBoAAAPHMSettLegSelectByCPCodeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pBoAAAPHMSettLegSelectByCPCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first, so plain RowChanged subscribers are notified before
                ' typed subscribers.
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAPHMSettLegSelectByCPCodeRowChanged(Me, New pBoAAAPHMSettLegSelectByCPCodeRowChangeEvent(CType(e.Row,pBoAAAPHMSettLegSelectByCPCodeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' An exception thrown by a handler at this stage rejects the change before it is
                ' committed.
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAPHMSettLegSelectByCPCodeRowChanging(Me, New pBoAAAPHMSettLegSelectByCPCodeRowChangeEvent(CType(e.Row,pBoAAAPHMSettLegSelectByCPCodeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAPHMSettLegSelectByCPCodeRowDeleted(Me, New pBoAAAPHMSettLegSelectByCPCodeRowChangeEvent(CType(e.Row,pBoAAAPHMSettLegSelectByCPCodeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The row still holds its values here, which makes this the last point at which
                ' handlers can read them.
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAPHMSettLegSelectByCPCodeRowDeleting(Me, New pBoAAAPHMSettLegSelectByCPCodeRowChangeEvent(CType(e.Row,pBoAAAPHMSettLegSelectByCPCodeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAPHMSettLegSelectByCPCodeRow(ByVal row As pBoAAAPHMSettLegSelectByCPCodeRow)
                ' The row is taken out at once, with no Deleted state and no pending change for a
                ' later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
