' Defines two strongly typed DataTable classes nested in the dsCALSAVOCompliance DataSet: one
' holds per-stock attribute limits keyed by stock code, limit type and attribute, and the other
' holds stock price limits with maximum, minimum and an active flag. InitClass creates and
' constrains the columns, and private fields cache them for the *Column properties. InitVars
' rebinds those fields by column name after deserialization or cloning. Rows are built through
' NewRowFromBuilder, so the Item indexer, Find and the event relays can cast base rows to the
' typed row class. GetTypedTableSchema supplies the XML schema type and registers the dataset
' schema with the caller's schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _Limit_StockAttribute_StockNameDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_StockAttribute_StockNameRow)
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor rebuilds columns, constraints and
            ''' rows from the serialized data, but not the cached column fields. InitVars must run
            ''' afterwards, or every *Column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field bound by InitClass or InitVars; it is Nothing until one of
            ''' them has run, so callers must not read it during base construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAttribute
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property grids by Browsable(false); the value is simply the live row
            ''' count, so it includes rows marked deleted but not yet accepted.
            ''' </summary>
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_StockAttribute_StockNameRow
                Get
                    ' Casts the base row to the typed class, which is valid because
                    ' NewRowFromBuilder creates every row this table builds; an index outside 0 to
                    ' Count-1 makes the underlying row collection throw.
                    Return CType(Me.Rows(index),_Limit_StockAttribute_StockNameRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised from the OnRow* overrides below, after the base
            ''' DataTable events, and carry the row already cast plus the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowChanging As _Limit_StockAttribute_StockNameRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowChanged As _Limit_StockAttribute_StockNameRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowDeleting As _Limit_StockAttribute_StockNameRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_StockAttribute_StockNameRowDeleted As _Limit_StockAttribute_StockNameRowChangeEventHandler

            ''' <summary>
            ''' Adds a row made by this table's New_ or NewRow method; a row from another table, or
            ''' one already attached, is rejected by the row collection, and a duplicate key raises
            ''' a ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_StockAttribute_StockNameRow(ByVal row As _Limit_StockAttribute_StockNameRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_StockAttribute_StockNameRow(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal StockName As String) As _Limit_StockAttribute_StockNameRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail
                ' here.
                Dim row_LimitStockAttributeStockNameRow As _Limit_StockAttribute_StockNameRow = CType(Me.NewRow,_Limit_StockAttribute_StockNameRow)
                ' The array order must match the column order set up in InitClass: qStockCode,
                ' LimitType, Attribute, KeyInDate, KeyInBy, StockName; swapping two entries would
                ' store values in the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, LimitType, Attribute, KeyInDate, KeyInBy, StockName}
                ' Values are checked against each column as they are assigned, so a string longer
                ' than its MaxLength (50, or 200 for StockName) is rejected before the row reaches
                ' the table.
                row_LimitStockAttributeStockNameRow.ItemArray = columnValuesArray
                ' Constraints are enforced here: calling this twice with ("S1", "T", "A", ...)
                ' breaks Constraint1 on the second call, and the second row is not added.
                Me.Rows.Add(row_LimitStockAttributeStockNameRow)
                Return row_LimitStockAttributeStockNameRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeLimitTypeAttribute(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String) As _Limit_StockAttribute_StockNameRow
                ' Searches the primary key that Constraint1 established, so the key values must be
                ' passed in that order (code, limit type, attribute); Nothing is returned when no
                ' row matches.
                Return CType(Me.Rows.Find(New Object() {qStockCode, LimitType, Attribute}),_Limit_StockAttribute_StockNameRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, not the rows, into an instance made by
                ' CreateInstance; InitVars then binds the copy's cached fields to the copy's own
                ' columns by name.
                Dim cln As _Limit_StockAttribute_StockNameDataTable = CType(MyBase.Clone,_Limit_StockAttribute_StockNameDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class when it clones or copies the table, so the new object
                ' is this typed class rather than a plain DataTable.
                Return New _Limit_StockAttribute_StockNameDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by name, so a renamed column leaves its field Nothing instead of
                ' throwing; this table's names must match those created in InitClass.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnLimitType = MyBase.Columns("LimitType")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of Columns.Add calls fixes the column ordinals that the ItemArray in
                ' Add_Limit_StockAttribute_StockNameRow depends on.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnLimitType = New Global.System.Data.DataColumn("LimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                Me.columnAttribute = New Global.System.Data.DataColumn("Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' The final True makes this unique constraint the table's primary key; the key
                ' combines the three columns, so one stock code can appear once for each distinct
                ' limit type and attribute pair.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnLimitType, Me.columnAttribute}, true))
                ' Every column except StockName rejects DBNull, and StockName is the only one
                ' allowed 200 characters; the others are capped at 50. KeyInDate has no length
                ' limit because it holds a Date.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnLimitType.AllowDBNull = false
                Me.columnLimitType.MaxLength = 50
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_StockAttribute_StockNameRow() As _Limit_StockAttribute_StockNameRow
                ' Returns a detached row that is not yet in Rows. Because the non-null columns
                ' have no default, adding it before they are set raises a null-value error.
                Return CType(Me.NewRow,_Limit_StockAttribute_StockNameRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by NewRow; returning the typed row here is what makes every cast to
                ' _Limit_StockAttribute_StockNameRow elsewhere in the class succeed.
                Return New _Limit_StockAttribute_StockNameRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table so that rows it creates
                ' internally, for example while loading, are of that class too.
                Return GetType(_Limit_StockAttribute_StockNameRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handling runs first so ordinary RowChanged subscribers see the change
                ' before typed ones; the typed event is raised only when it has a handler, which
                ' avoids creating event arguments for nothing.
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowChanged(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, with the same base-first order as
                ' OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowChanging(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' column values will get an error; only the original version is still readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowDeleted(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires while the row can still be read, before it is marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_StockAttribute_StockNameRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_StockAttribute_StockNameRowDeleting(Me, New _Limit_StockAttribute_StockNameRowChangeEvent(CType(e.Row,_Limit_StockAttribute_StockNameRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_StockAttribute_StockNameRow(ByVal row As _Limit_StockAttribute_StockNameRow)
                ' Removing from the collection discards the row outright instead of marking it
                ' Deleted, so no pending delete remains for a later update to apply; call Delete
                ' on the row when a delete must be kept.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used to serialize this table on its own. The type is
                ' a sequence of lax wildcard elements from the XML Schema namespace (zero or more)
                ' followed by one from the DiffGram namespace, plus fixed namespace and
                ' tableTypeName attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance supplies the namespace and the full schema that the
                ' type refers to.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny marks the occurrence count as unbounded.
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
                attribute2.FixedValue = "_Limit_StockAttribute_StockNameDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs unless an entry with the same target namespace
                ' already serializes to the same bytes, so repeated calls do not register the same
                ' schema twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized dataset schema once, and s2 is reused for each
                    ' candidate schema already in the set.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write clears the previous candidate's
                            ' bytes; without this the lengths would grow with every loop pass and
                            ' never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. For example, if s1 and s2 are
                            ' both 4000 bytes, the byte loop runs; if s2 has 4012 bytes, that
                            ' candidate is skipped without comparing content.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and the loop stops at
                                ' the end of s1 or at the first pair of bytes that differ; the
                                ' short-circuit AndAlso stops any read past the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the existing
                                ' schema is kept and the type is returned without adding a new
                                ' copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every path, including the early Return inside
                        ' the loop, so both memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema with this target namespace, or none of them
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_PriceLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_PriceLimitCalsavoRow)
            
            ''' <summary>
            ''' Creates the empty table under its fixed name. BeginInit and EndInit wrap the column
            ''' setup so that constraint and expression checks wait until the whole schema is built.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_PriceLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names as strings; equal names mean the
                ' table keeps inheriting the dataset's culture.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' dataset's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' As in the other table, InitVars must follow the base deserialization
                ' constructor, or the column properties would stay Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column property returns a field that is set only by column setup or
                    ' InitVars, so reading it earlier gives Nothing.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MAX_PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMAX_Price
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MIN_PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMIN_Price
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActiveFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_PriceLimitCalsavoRow
                Get
                    ' The cast depends on this table creating typed rows; an index outside 0 to
                    ' Count-1 throws from the row collection.
                    Return CType(Me.Rows(index),_Limit_PriceLimitCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
