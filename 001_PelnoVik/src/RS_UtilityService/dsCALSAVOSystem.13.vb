' Holds two strongly typed tables nested in the dsCALSAVOSystem DataSet: one with a single
' read-only string column, and one listing pending roll entries that are looked up by roll index,
' fund code and stock code together. Each table keeps its DataColumn objects in fields, and
' InitVars re-binds those fields by column name after cloning or deserialization, so the typed
' members keep working on copies. The row-event overrides run the base DataTable handler first and
' then raise a typed event carrying the row cast to the table's own row class, but only when a
' handler is attached. The shared schema method describes a table for XML serialization and adds
' the DataSet's schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class spGetTranInvTypeDataTable
            Inherits TypedTableBase(Of spGetTranInvTypeRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base DataTable handler has run, so listeners on
            ''' the untyped RowChanged event see the change first.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowChanged As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its values, before the deletion
            ''' takes effect.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleting As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted, so reading its current
            ''' values at this point throws.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleted As spGetTranInvTypeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                ' Rows.Add throws if the row already belongs to this or another table, so pass
                ' only rows made by NewspGetTranInvTypeRow and not yet added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetTranInvTypeRow(ByVal qInvType As String) As spGetTranInvTypeRow
                ' The cast succeeds because NewRowFromBuilder makes NewRow return
                ' spGetTranInvTypeRow instances.
                Dim rowspGetTranInvTypeRow As spGetTranInvTypeRow = CType(Me.NewRow,spGetTranInvTypeRow)
                Dim columnValuesArray() As Object = New Object() {qInvType}
                ' The column is read-only, but a row that is not yet in a table may still be given
                ' its value; after Rows.Add below, changing qInvType throws.
                rowspGetTranInvTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetTranInvTypeRow)
                Return rowspGetTranInvTypeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies schema into an instance from CreateInstance; InitVars then
                ' points the column field at the clone's own column, so typed access on the copy
                ' reads the copy and not this table.
                Dim cln As spGetTranInvTypeDataTable = CType(MyBase.Clone,spGetTranInvTypeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spGetTranInvTypeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name; if no column of that name exists the field is left
                ' as Nothing and typed access to it fails later.
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A String column with no expression, written as a child element rather than an
                ' attribute when the table is serialized to XML.
                Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' Read-only columns can only be set before a row is added; with MaxLength 10 an
                ' 11-character value is rejected with an exception.
                Me.columnqInvType.ReadOnly = true
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetTranInvTypeRow() As spGetTranInvTypeRow
                ' Returns a detached row; it joins the table only when passed to
                ' AddspGetTranInvTypeRow.
                Return CType(Me.NewRow,spGetTranInvTypeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what makes every NewRow call produce the typed row class that
                ' the casts in this table rely on.
                Return New spGetTranInvTypeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGetTranInvTypeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The backing event field is tested first, so no typed event argument object is
                ' built when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGetTranInvTypeRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanged(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetTranInvTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanging(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetTranInvTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleted(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetTranInvTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleting(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                ' Rows.Remove deletes and accepts at once, so the row will not show up as a
                ' pending deletion in later change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds a complex type made of any number of elements from the XML Schema
                ' namespace followed by exactly one diffgram element, plus two fixed attributes
                ' naming the DataSet namespace and this table type.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A MinOccurs of 0 together with Decimal.MaxValue as MaxOccurs lets the inline
                ' schema part be absent or repeated without limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is required
                ' after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetTranInvTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when the set already holds schemas for the
                ' same target namespace; otherwise execution goes straight to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized into s1 once; each candidate is written
                        ' into s2 after s2 is truncated to zero length.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter before comparing the two streams byte
                            ' by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first byte that differs.
                                ' Example: two 500-byte schemas that differ at the 38th byte leave
                                ' s1.Position at 38, so the test below fails and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A byte-identical schema is already in the set, so the type
                                    ' is returned without adding another copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal exit, closing both memory
                        ' streams.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this namespace exists or none matched byte for byte,
                ' so a schema that shares the namespace but differs in content still gets added
                ' alongside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexRollPendingListDataTable
            Inherits TypedTableBase(Of LorvoVexRollPendingListRow)
            
            ''' <summary>
            ''' The column fields are what the read-only Column properties below return; the
            ''' parameterless constructor calls InitClass and the serialization constructor calls
            ''' InitVars, and no other member shown here assigns them.
            ''' </summary>
            Private columnqRollIndex As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnRollStartDate As DataColumn
            
            Private columnLastTriggerFrom As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, and BeginInit/EndInit bracket the column
                ' setup so deferred initialization work runs once at EndInit.
                Me.TableName = "LorvoVexRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table-level settings from an existing table without calling InitClass, so
                ' this constructor adds no columns.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source table
                ' overrides its DataSet's value, so settings it inherited keep following whatever
                ' DataSet this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than by reference.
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
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn() As DataColumn
                Get
                    Return Me.columnqRollIndex
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollStartDateColumn() As DataColumn
                Get
                    Return Me.columnRollStartDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTriggerFromColumn() As DataColumn
                Get
                    Return Me.columnLastTriggerFrom
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows that are marked deleted
                    ' but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexRollPendingListRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows indexer; the cast
                    ' works because rows are created as LorvoVexRollPendingListRow.
                    Return CType(Me.Rows(index),LorvoVexRollPendingListRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanging As LorvoVexRollPendingListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanged As LorvoVexRollPendingListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleting As LorvoVexRollPendingListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleted As LorvoVexRollPendingListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexRollPendingListRow(ByVal row As LorvoVexRollPendingListRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexRollPendingListRow(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal LastTriggerFrom As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexRollPendingListRow
                Dim rowLorvoVexRollPendingListRow As LorvoVexRollPendingListRow = CType(Me.NewRow,LorvoVexRollPendingListRow)
                ' The array order must match column order: index, fund code, stock code, start
                ' date, trigger source, key-in date, key-in user. Swapping two String arguments
                ' would store them in the wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {qRollIndex, qFundCode, qStockCode, RollStartDate, LastTriggerFrom, KeyInDate, KeyInBy}
                rowLorvoVexRollPendingListRow.ItemArray = columnValuesArray
                ' If the table's primary key is the index, fund and stock columns, a second row
                ' with the same three values is rejected here with a constraint exception.
                Me.Rows.Add(rowLorvoVexRollPendingListRow)
                Return rowLorvoVexRollPendingListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRollIndexqFundCodeqStockCode(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String) As LorvoVexRollPendingListRow
                ' Rows.Find searches the table's primary key, so the three values must come in key
                ' order; it returns Nothing when no row matches. Example: passing 3, "F1", "S1"
                ' returns only the row whose key holds exactly those values.
                Return CType(Me.Rows.Find(New Object() {qRollIndex, qFundCode, qStockCode}),LorvoVexRollPendingListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' As with the other table, InitVars re-points every column field at the clone's
                ' own columns so typed properties on the copy do not read this table's columns.
                Dim cln As LorvoVexRollPendingListDataTable = CType(MyBase.Clone,LorvoVexRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' This keeps copies and clones typed as LorvoVexRollPendingListDataTable.
                Return New LorvoVexRollPendingListDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
