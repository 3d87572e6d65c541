' Defines two strongly typed DataTable classes nested in the dsCALSAVOGeneral dataset. The first
' table is keyed on the pair qTable and qColumn and carries an Active flag; rows are added through
' the Add overloads, looked up by that composite key, and every row event is re-raised as a typed
' event with the row cast to its typed class. The second table holds the columns ID,
' EffectiveDate, IDCode, TableName, FieldName, Value, KeyInDate and KeyInBy, and exposes them
' through typed column properties, a row count and an indexer. Column fields are set by InitClass
' when a table is built fresh, and by InitVars when a copy is made by cloning or deserialization,
' so both paths leave the fields pointing at the live columns. The shared schema-provider method
' adds the dataset's schema to an XmlSchemaSet unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOGeneralStaticCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, before the row's state becomes
            ''' Deleted, so handlers can still read its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowDeleting As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, when the row is already in the Deleted state; reading its
            ''' fields then throws DeletedRowInaccessibleException unless the Original version is
            ''' requested.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowDeleted As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOGeneralStaticCalsavoRow(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOGeneralStaticCalsavoRow(ByVal qTable As String, ByVal qColumn As String, ByVal Active As Boolean) As aaDORDAVIOGeneralStaticCalsavoRow
                ' NewRow returns the typed row because NewRowFromBuilder is overridden, which is
                ' what makes this cast succeed.
                Dim rowaaDORDAVIOGeneralStaticCalsavoRow As aaDORDAVIOGeneralStaticCalsavoRow = CType(Me.NewRow,aaDORDAVIOGeneralStaticCalsavoRow)
                ' Values are positional, so this order must match the order in which InitClass
                ' adds the columns: qTable, qColumn, Active; reordering the columns there would
                ' shift the values into the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qTable, qColumn, Active}
                rowaaDORDAVIOGeneralStaticCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row is what triggers the constraint checks and the Changing and
                ' Changed events; until then the row is detached.
                Me.Rows.Add(rowaaDORDAVIOGeneralStaticCalsavoRow)
                Return rowaaDORDAVIOGeneralStaticCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTableqColumn(ByVal qTable As String, ByVal qColumn As String) As aaDORDAVIOGeneralStaticCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qTable, qColumn}),aaDORDAVIOGeneralStaticCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance, so the cast holds; the copy's column fields are still unset,
                ' which InitVars then fixes.
                Dim cln As aaDORDAVIOGeneralStaticCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOGeneralStaticCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy create an instance of this typed class rather than
                ' a plain DataTable; without it the cast in Clone would fail.
                Return New aaDORDAVIOGeneralStaticCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTable = MyBase.Columns("qTable")
                Me.columnqColumn = MyBase.Columns("qColumn")
                Me.columnActive = MyBase.Columns("Active")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTable = New DataColumn("qTable", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTable)
                Me.columnqColumn = New DataColumn("qColumn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqColumn)
                Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActive)
                ' The final True makes this constraint the table's primary key, so the (qTable,
                ' qColumn) pair must be unique across rows and FindByqTableqColumn can use
                ' Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTable, Me.columnqColumn}, true))
                ' Both key columns reject nulls and values longer than 50 characters; assigning a
                ' longer string throws ArgumentException.
                Me.columnqTable.AllowDBNull = false
                Me.columnqTable.MaxLength = 50
                Me.columnqColumn.AllowDBNull = false
                Me.columnqColumn.MaxLength = 50
                ' Active must always hold True or False; a row left with DBNull here fails the
                ' non-null rule.
                Me.columnActive.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOGeneralStaticCalsavoRow() As aaDORDAVIOGeneralStaticCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOGeneralStaticCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow produce the typed row, which the casts in
                ' AddaaDORDAVIOGeneralStaticCalsavoRow and NewaaDORDAVIOGeneralStaticCalsavoRow rely on.
                Return New aaDORDAVIOGeneralStaticCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it creates typed row arrays.
                Return GetType(aaDORDAVIOGeneralStaticCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base runs first, so untyped RowChanged handlers see the change before the
                ' typed event fires; the cast holds because every row of this table is the typed
                ' row.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowChanged(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged: the base RowChanging event first, then the typed
                ' one; an exception from a handler here stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowChanging(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Base event first, then the typed Deleted event, with the row already in the
                ' Deleted state.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowDeleted(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base event first, then the typed Deleting event while the row still has its
                ' current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowDeleting(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOGeneralStaticCalsavoRow(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once, so no Deleted row
                ' is left behind for a later adapter update to send as a delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow any number of inline schema
                ' elements, including none, before the diffgram.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Ties the table type to the dataset's namespace, so the schema is only meaningful
                ' together with dsCALSAVOGeneral's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' A fixed value that records which table class the complex type stands for.
                attribute2.FixedValue = "aaDORDAVIOGeneralStaticCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's own schema, which is added to xs only if no identical copy is
                ' already there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only a schema with the same target namespace can be a duplicate; when none
                ' exists, control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once, then compared with each
                        ' candidate that is serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Empties s2 so each candidate is compared from a clean stream rather
                            ' than after the previous one's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 ends or two bytes differ;
                                ' with 10-byte streams that first differ at index 3, the loop
                                ' exits with s1.Position at 4, which is not 10, so that candidate
                                ' is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in xs and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams whether a match returns early, the loop
                        ' ends without a match, or an exception is thrown.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOGeneralStaticHstDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticHstRow)
            
            ''' <summary>
            ''' Column references kept so the typed column properties return a column directly
            ''' instead of looking it up by name.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnEffectiveDate As DataColumn
            
            Private columnIDCode As DataColumn
            
            Private columnTableName As DataColumn
            
            Private columnFieldName As DataColumn
            
            Private columnValue As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so it is in place when
                ' InitClass runs.
                Me.TableName = "aaDORDAVIOGeneralStaticHst"
                ' BeginInit and EndInit bracket schema setup so the table treats it as
                ' initialization and finishes it in EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' dataset's, so otherwise this table keeps following the dataset's values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so for example en-US against fr-FR differ
                ' and the table's locale is copied.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then points the column fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDCodeColumn() As DataColumn
                Get
                    Return Me.columnIDCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TableNameColumn() As DataColumn
                Get
                    Return Me.columnTableName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FieldNameColumn() As DataColumn
                Get
                    Return Me.columnFieldName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As DataColumn
                Get
                    Return Me.columnValue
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
                    ' Same as Rows.Count; Browsable(False) hides it from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGeneralStaticHstRow
                Get
                    ' The cast holds because every row of this table is the typed row; an index
                    ' outside 0 to Count minus 1 throws from Rows.
                    Return CType(Me.Rows(index),aaDORDAVIOGeneralStaticHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Re-raised with the row cast to its typed class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowChanging As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowChanged As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowDeleting As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowDeleted As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOGeneralStaticHstRow(ByVal row As aaDORDAVIOGeneralStaticHstRow)
                ' Adds a row created by this table's NewRow; a row that already belongs to a table
                ' is rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
End Namespace
