' Strongly typed ADO.NET tables nested in the DsProGenBo DataSet, each built around a single date
' column (YearStart or YearEnd), with typed row access, add helpers and change events over the
' plain DataTable API. Rows are made through NewRow, which calls the NewRowFromBuilder override,
' so every row in a table is its typed row class and the casts throughout are valid. The column
' field is set when the schema is built (InitClass) or rebound by name through InitVars after
' Clone or deserialization; typed members that read the field depend on one of these having run.
' The base DataTable row notifications are forwarded to typed events, and GetTypedTableSchema
' merges the dataset schema into an XmlSchemaSet only when no byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GetFinYearStartDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetFinYearStartRow)
            
            ''' <summary>
            ''' Hidden from designer property grids by Browsable(false); the value is always the
            ''' live Rows.Count, including rows marked Deleted but not yet accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast cannot fail for rows this table created, because NewRowFromBuilder builds
            ''' each one as sp_GetFinYearStartRow; an index outside 0 to Count-1 throws from the
            ''' Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearStartRow
                Get
                    Return CType(Me.Rows(index),sp_GetFinYearStartRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only by the OnRow* overrides below, after the matching
            ''' base DataTable event, and carry the typed row plus the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearStartRowChanging As sp_GetFinYearStartRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearStartRowChanged As sp_GetFinYearStartRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearStartRowDeleting As sp_GetFinYearStartRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearStartRowDeleted As sp_GetFinYearStartRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
                ' DataRowCollection.Add throws if the row already belongs to this or another
                ' table, so pass a row from Newsp_GetFinYearStartRow that has not been added yet.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFinYearStartRow(ByVal YearStart As Date) As sp_GetFinYearStartRow
                ' NewRow returns a detached row of the typed class; it joins the table only at
                ' Rows.Add below.
                Dim rowsp_GetFinYearStartRow As sp_GetFinYearStartRow = CType(Me.NewRow,sp_GetFinYearStartRow)
                ' Values go in column order, and the table has one column, so the array holds just
                ' YearStart at position 0.
                Dim columnValuesArray() As Object = New Object() {YearStart}
                rowsp_GetFinYearStartRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetFinYearStartRow)
                Return rowsp_GetFinYearStartRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance, but
                ' the copy's columnYearStart field is still unset; InitVars rebinds it by name,
                ' and without that step typed access to the column on the clone would see Nothing.
                Dim cln As sp_GetFinYearStartDataTable = CType(MyBase.Clone,sp_GetFinYearStartDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed class instead of a plain
                ' DataTable, which the cast in Clone relies on.
                Return New sp_GetFinYearStartDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by its name, so it works on clones and deserialized tables;
                ' if no column has that name the field becomes Nothing.
                Me.columnYearStart = MyBase.Columns("YearStart")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A DateTime column with no default-value expression, written as an XML element
                ' when the table is serialized.
                Me.columnYearStart = New System.Data.DataColumn("YearStart", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYearStart)
                ' Set after the column is added; new rows still receive their value through
                ' ItemArray in Addsp_GetFinYearStartRow before joining the table.
                Me.columnYearStart.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetFinYearStartRow() As sp_GetFinYearStartRow
                ' The row is detached until it is passed to Addsp_GetFinYearStartRow.
                Return CType(Me.NewRow,sp_GetFinYearStartRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base NewRow; this single override is what makes every cast to
                ' sp_GetFinYearStartRow in this class hold.
                Return New sp_GetFinYearStartRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Gives the base class the row type to use when it builds typed row arrays, for
                ' example from Select.
                Return GetType(sp_GetFinYearStartRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached, so the typed
                ' argument object is only allocated when someone is listening.
                If (Not (Me.sp_GetFinYearStartRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowChanged(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetFinYearStartRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowChanging(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetFinYearStartRowDeletedEvent) Is Nothing) Then
                    ' For a deleted row, e.Row is still the same typed instance, so the cast
                    ' succeeds even though its current values can no longer be read.
                    RaiseEvent sp_GetFinYearStartRowDeleted(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetFinYearStartRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFinYearStartRowDeleting(Me, New sp_GetFinYearStartRowChangeEvent(CType(e.Row,sp_GetFinYearStartRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetFinYearStartRow(ByVal row As sp_GetFinYearStartRow)
                ' Rows.Remove takes the row out of the collection at once and leaves it detached,
                ' unlike row.Delete, which only marks it for deletion until AcceptChanges.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used when the table is serialized on its own: a
                ' sequence of any XSD content followed by a diffgram, plus fixed attributes naming
                ' the dataset namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo supplies both the namespace value and the full dataset schema
                ' that is merged into xs below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue for MaxOccurs stands for an unbounded count, so zero or more
                ' schema elements may precede the diffgram.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element follows
                ' the schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFinYearStartDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Comparison is needed only when xs already holds a schema for the same target
                ' namespace; otherwise control falls straight through to xs.Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 and compared against each
                        ' existing schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for every candidate so an earlier, longer schema
                            ' leaves no trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; for example a 4000-byte s1
                            ' against a 4012-byte candidate skips the byte loop entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step and stops at the first differing
                                ' byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already in xs and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte, so a differing schema with the same namespace is still added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFinYearEndDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetFinYearEndRow)
            
            ''' <summary>
            ''' Backing field for YearEndColumn; set by InitVars by name, so it stays Nothing until
            ''' that or the column setup has run.
            ''' </summary>
            Private columnYearEnd As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass so the column setup inside
                ' BeginInit/EndInit applies to the named table.
                MyBase.New
                Me.TableName = "sp_GetFinYearEnd"
                ' BeginInit and EndInit bracket InitClass so the schema is built in initialization
                ' mode and finalized once at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; when they match, the new table keeps inheriting
                ' from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base deserialization constructor restores the columns from info, and
                ' InitVars then rebinds columnYearEnd to the restored column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YearEndColumn() As System.Data.DataColumn
                Get
                    Return Me.columnYearEnd
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFinYearEndRow
                Get
                    Return CType(Me.Rows(index),sp_GetFinYearEndRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowChanging As sp_GetFinYearEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowChanged As sp_GetFinYearEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowDeleting As sp_GetFinYearEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFinYearEndRowDeleted As sp_GetFinYearEndRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFinYearEndRow(ByVal row As sp_GetFinYearEndRow)
                ' Throws if the row already belongs to a table, so pass a row from NewRow that has
                ' not been added yet.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFinYearEndRow(ByVal YearEnd As Date) As sp_GetFinYearEndRow
                ' Goes through the NewRowFromBuilder override, so the cast to sp_GetFinYearEndRow
                ' holds; the row joins the table only at Rows.Add.
                Dim rowsp_GetFinYearEndRow As sp_GetFinYearEndRow = CType(Me.NewRow,sp_GetFinYearEndRow)
                ' One-element array because YearEnd is the only column, so the value lands at
                ' position 0.
                Dim columnValuesArray() As Object = New Object() {YearEnd}
                rowsp_GetFinYearEndRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetFinYearEndRow)
                Return rowsp_GetFinYearEndRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The cloned instance has its columns but not its typed field; InitVars rebinds
                ' columnYearEnd, otherwise YearEndColumn would return Nothing on the clone.
                Dim cln As sp_GetFinYearEndDataTable = CType(MyBase.Clone,sp_GetFinYearEndDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Used by the base Clone and Copy so they yield this typed table, which the cast
                ' in Clone needs.
                Return New sp_GetFinYearEndDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup by column name; yields Nothing if the table has no YearEnd column.
                Me.columnYearEnd = MyBase.Columns("YearEnd")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
