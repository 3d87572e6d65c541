' Defines two strongly typed tables nested in the DsProGenFo dataset: one holding pairs of a
' required date and a decimal value, one with field-name, description, key-in date and key-in user
' columns. Rows of the first table are created through NewRow, which routes to NewRowFromBuilder,
' so they are of its typed row class; the row-event overrides rely on this when they cast e.Row
' before re-raising it as a typed event. Column fields are filled either by InitClass, which
' creates the columns, or by InitVars, which looks them up by name after cloning or
' deserialization, and typed accessors depend on one of the two having run. GetTypedTableSchema
' supplies an XML schema for the first table, adding the dataset schema to the caller's set only
' when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Inherits TypedTableBase(Of pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            
            ''' <summary>
            ''' Typed counterparts of the base row events; each is raised from the matching On...
            ''' override after the base DataTable notification has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanged As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleting As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleted As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built, normally through
            ''' NewpLorvoVexNavTwrrHstProductMarketValueChartDataRow; DataRowCollection.Add rejects
            ''' a row created by another table or one that is already in this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexNavTwrrHstProductMarketValueChartDataRow(ByVal row As pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexNavTwrrHstProductMarketValueChartDataRow(ByVal ValueDate As Date, ByVal ProductMarketValue As Decimal) As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                ' NewRow goes through NewRowFromBuilder, which returns the typed row class, so
                ' this cast matches the object actually built.
                Dim rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow As pLorvoVexNavTwrrHstProductMarketValueChartDataRow = CType(Me.NewRow,pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                ' Values are positional and follow the column order set in InitClass: index 0 is
                ' ValueDate, index 1 is ProductMarketValue; reordering the columns there would put
                ' each value in the wrong column or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {ValueDate, ProductMarketValue}
                rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow.ItemArray = columnValuesArray
                ' The row is attached only after both values are set, so handlers of the add
                ' events see a complete row.
                Me.Rows.Add(rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Return rowpLorvoVexNavTwrrHstProductMarketValueChartDataRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a fresh instance from CreateInstance; InitVars
            ''' then points the column fields at the columns the clone actually holds, found by
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable = CType(MyBase.Clone,pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base clone and copy operations produce this typed class rather than a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields to existing columns by name without creating any; a name
            ''' not in Columns leaves its field Nothing, since the string indexer of
            ''' DataColumnCollection returns Nothing for unknown names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnProductMarketValue = MyBase.Columns("ProductMarketValue")
            End Sub
            
            ''' <summary>
            ''' Creates the columns for a new table; the order they are added in is the order
            ''' ItemArray uses in the add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnProductMarketValue = New DataColumn("ProductMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductMarketValue)
                ' Null is refused for ValueDate when a row is added or changed in the table;
                ' ProductMarketValue is read-only, so changing it on a row that already belongs to
                ' the table throws ReadOnlyException.
                Me.columnValueDate.AllowDBNull = false
                Me.columnProductMarketValue.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; it stays out of Rows until
            ''' passed to the add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexNavTwrrHstProductMarketValueChartDataRow() As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
                Return CType(Me.NewRow,pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            End Function
            
            ''' <summary>
            ''' Row factory the base NewRow calls; returning the typed class here is what lets the
            ''' other methods cast rows to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexNavTwrrHstProductMarketValueChartDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it allocates typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
            End Function
            
            ''' <summary>
            ''' Base handlers run first; the typed event is raised only when at least one handler is
            ''' attached, which is when the hidden Event field holding its delegate is not Nothing.
            ''' The action is passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanged(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the pending change; an exception thrown by a handler here
            ''' propagates out of the edit or add that triggered it, as with the base RowChanging
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowChanging(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted, once base handlers have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleted(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion takes effect, so handlers still see the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHstProductMarketValueChartDataRowDeleting(Me, New pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHstProductMarketValueChartDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row and detaches it at once, unlike DataRow.Delete, which only marks it
            ''' deleted until AcceptChanges; passing a row that is not in this table fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexNavTwrrHstProductMarketValueChartDataRow(ByVal row As pLorvoVexNavTwrrHstProductMarketValueChartDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML: a sequence of two
            ''' wildcards plus two fixed attributes, and registers the dataset schema in xs unless
            ''' an identical one is present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' First wildcard allows zero or more inline XML Schema elements; Decimal.MaxValue
                ' as MaxOccurs is how XmlSchemaAny expresses unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard requires at least one element from the diffgram namespace, the
                ' format in which DataSet row data is written.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes carry the dataset namespace and
                ' this table's type name in the schema.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas already in xs under the same target namespace are compared with this one
                ' by their serialized bytes, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, while s1 holds this
                            ' dataset's schema written once.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Example: a 900-byte candidate against a 912-byte s1 is skipped
                            ' without reading; two 900-byte schemas differing at byte index 399
                            ' stop the inner loop with s1.Position at 400, short of 900, so the
                            ' search moves on.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte read matched, so the
                                ' existing schema is reused and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both memory streams are closed on
                        ' every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or no candidate matched byte for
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
        Partial Public Class FoDORDAVIOUploadFieldCalsavoDataTable
            Inherits TypedTableBase(Of FoDORDAVIOUploadFieldCalsavoRow)
            
            ''' <summary>
            ''' Sets the table name, then creates the columns with InitClass between BeginInit and
            ''' EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOUploadFieldCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only those settings of the source table that differ from its own DataSet, so
            ''' the rest keep following the containing dataset; Locale is compared by its string
            ''' form. Example: a case-sensitive table in a case-insensitive dataset copies
            ''' CaseSensitive True; if both are False, the default stays. The source must belong to
            ''' a DataSet, since every comparison reads table.DataSet. Columns are not copied here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            ''' <summary>
            ''' The base constructor restores the table from the serialized data; InitVars then
            ''' binds the column fields by name, where InitClass would try to add the same columns
            ''' again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the fields bound by InitClass or InitVars; each is Nothing
            ''' if neither has run or the name lookup failed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFieldNameColumn() As DataColumn
                Get
                    Return Me.columnqFieldName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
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
            
            ''' <summary>
            ''' Counts rows still marked deleted as well, because Rows keeps them until
            ''' AcceptChanges.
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
            ''' Zero-based; an index outside 0 to Count - 1 throws from DataRowCollection, and the
            ''' cast assumes the stored row is of the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOUploadFieldCalsavoRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOUploadFieldCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table, carrying the typed row and the action of the
            ''' change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowChanging As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowChanged As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOUploadFieldCalsavoRowDeleting As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
