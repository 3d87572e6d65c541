' Defines typed ADO.NET DataTable classes nested in the dsCALSAVOCompliance DataSet: one holds
' price limits keyed by stock code, and one holds tenor rows with fund code and product type
' columns. Each table keeps its DataColumn objects in private fields so the typed column
' properties and row helpers avoid name lookups. Those fields are filled by InitClass when a table
' is built from scratch, or by InitVars when the columns already exist after deserialization or
' cloning. Row creation runs through NewRowFromBuilder, and the row-event overrides re-raise the
' base DataTable notifications as typed events. GetTypedTableSchema supplies the XML schema used
' when a table is serialized on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _Limit_PriceLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_PriceLimitCalsavoRow)
            
            ''' <summary>
            ''' Column field for the stock code; InitClass makes it the primary key, which is what
            ''' lets FindByqStockCode call Rows.Find.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Upper price column, typed Double and required on every row.
            ''' </summary>
            Private columnMAX_Price As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Lower price column, typed Double and required on every row.
            ''' </summary>
            Private columnMIN_Price As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Boolean flag column; required, so a row cannot leave it unset.
            ''' </summary>
            Private columnActiveFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Date column; required like the others, so it must be given a value before the row is
            ''' added.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Text column limited to 50 characters and required.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Runs the base constructor first, so the Rows and Columns collections exist
                ' before InitClass adds to them.
                MyBase.New
                ' The table name is set before any columns exist; it is the element name in XML
                ' and the key the owning DataSet uses to find this table.
                Me.TableName = "_Limit_PriceLimitCalsavo"
                ' BeginInit and EndInit bracket InitClass, so the table counts as initializing
                ' until all columns and the key constraint are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies table-level settings from an existing DataTable; no columns or rows are
                ' copied, and the source table must belong to a DataSet because its DataSet is
                ' read below.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values, so a setting the source merely inherited stays
                ' inherited instead of being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name, so for example "en-US" against "th-TH" differs
                ' and the table's own locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data; InitVars
                ' then binds the private fields to them by name, or every column property would
                ' return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field as it stands: Nothing until InitClass or InitVars has run.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MAX_PriceColumn() As Global.System.Data.DataColumn
                Get
                    ' Handing out the column object lets callers index rows or build views by
                    ' column, not by the name string.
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
                    ' Rows.Count includes rows marked Deleted until changes are accepted, but
                    ' excludes detached rows made by New_Limit_PriceLimitCalsavoRow and not yet
                    ' added.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_PriceLimitCalsavoRow
                Get
                    ' The index is zero-based and an index out of range throws; the cast holds
                    ' because NewRowFromBuilder builds every row of this table as the typed row
                    ' class.
                    Return CType(Me.Rows(index),_Limit_PriceLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, each after the matching
            ''' base handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_PriceLimitCalsavoRowChanging As _Limit_PriceLimitCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_PriceLimitCalsavoRowChanged As _Limit_PriceLimitCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_PriceLimitCalsavoRowDeleting As _Limit_PriceLimitCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_PriceLimitCalsavoRowDeleted As _Limit_PriceLimitCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_PriceLimitCalsavoRow(ByVal row As _Limit_PriceLimitCalsavoRow)
                ' The row must be detached and made by this table; adding a row that already
                ' belongs to a table, or one that breaks the key or a non-null rule, throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_PriceLimitCalsavoRow(ByVal qStockCode As String, ByVal MAX_Price As Double, ByVal MIN_Price As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_PriceLimitCalsavoRow
                ' Builds a detached typed row that is filled and added in one call.
                Dim row_Limit_PriceLimitCalsavoRow As _Limit_PriceLimitCalsavoRow = CType(Me.NewRow,_Limit_PriceLimitCalsavoRow)
                ' Values are matched by position in the order InitClass adds the columns, so
                ' reordering those columns would put values into the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qStockCode, MAX_Price, MIN_Price, ActiveFlag, KeyInDate, KeyInBy}
                ' Example: ("ABC", 12.5, 10.0, True, a date, "user1") sets qStockCode "ABC",
                ' MAX_Price 12.5 and MIN_Price 10.0.
                row_Limit_PriceLimitCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked here: adding a second row with stock code "ABC" throws a
                ' ConstraintException, and the second row stays out of the table.
                Me.Rows.Add(row_Limit_PriceLimitCalsavoRow)
                Return row_Limit_PriceLimitCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCode(ByVal qStockCode As String) As _Limit_PriceLimitCalsavoRow
                ' Searches the primary key and returns Nothing when no row matches; matching
                ' follows the table's CaseSensitive setting, so with it False a search for "abc"
                ' finds the row stored as "ABC".
                Return CType(Me.Rows.Find(New Object() {qStockCode}),_Limit_PriceLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Base Clone copies the schema without data, and CreateInstance supplies the typed
                ' object for it.
                Dim cln As _Limit_PriceLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_PriceLimitCalsavoDataTable)
                ' Re-reads the column fields from the clone's own Columns collection so the
                ' clone's typed properties point at its own columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base DataTable when it needs a fresh instance, for example in
                ' Clone, so that the copy is this typed class and not a plain DataTable.
                Return New _Limit_PriceLimitCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Name lookups return Nothing for a missing column, so renaming a column in
                ' InitClass without changing it here leaves that field empty after deserialization
                ' or cloning.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnMAX_Price = MyBase.Columns("MAX_Price")
                Me.columnMIN_Price = MyBase.Columns("MIN_Price")
                Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions, which
                ' Add_Limit_PriceLimitCalsavoRow relies on when it sets ItemArray.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnMAX_Price = New Global.System.Data.DataColumn("MAX_Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMAX_Price)
                Me.columnMIN_Price = New Global.System.Data.DataColumn("MIN_Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMIN_Price)
                Me.columnActiveFlag = New Global.System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument marks this unique constraint as the primary key, which
                ' Rows.Find needs; duplicate stock codes are rejected when a row is added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode}, true))
                ' A stock code is required and can be at most 50 characters; a longer string is
                ' rejected when it is assigned.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.Unique = true
                Me.columnqStockCode.MaxLength = 50
                ' With nulls disallowed and no default values set, a new row starts with DBNull in
                ' each column, so all six columns must be set before the row is added.
                Me.columnMAX_Price.AllowDBNull = false
                Me.columnMIN_Price.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' Same 50-character limit as the stock code.
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_PriceLimitCalsavoRow() As _Limit_PriceLimitCalsavoRow
                ' Returns a detached row with this table's schema; it counts toward nothing until
                ' it is passed to Add_Limit_PriceLimitCalsavoRow.
                Return CType(Me.NewRow,_Limit_PriceLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates, including those from NewRow and
                ' Add_Limit_PriceLimitCalsavoRow, is built here. That is why the row casts elsewhere
                ' in this class succeed.
                Return New _Limit_PriceLimitCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class it holds.
                Return GetType(_Limit_PriceLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event carries the same row and
                ' action (such as Add or Change) to typed subscribers.
                MyBase.OnRowChanged(e)
                RaiseEvent _Limit_PriceLimitCalsavoRowChanged(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied; an exception thrown by a handler propagates
                ' out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent _Limit_PriceLimitCalsavoRowChanging(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked deleted; the row is passed in its Deleted state.
                MyBase.OnRowDeleted(e)
                RaiseEvent _Limit_PriceLimitCalsavoRowDeleted(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, while its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                RaiseEvent _Limit_PriceLimitCalsavoRowDeleting(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_PriceLimitCalsavoRow(ByVal row As _Limit_PriceLimitCalsavoRow)
                ' Unlike calling Delete on the row, removing it leaves no Deleted row behind, so
                ' no pending delete remains for later change processing.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table on its own,
                ' and makes sure the whole DataSet schema is in the given schema set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created on each call, only to read its namespace and
                ' its full schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' which is room for an inline schema.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the table type name, so a
                ' reader can tie the XML back to this class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_PriceLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the DataSet schema to add to the set, unless an identical copy is already
                ' there.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas in the same target namespace are compared byte for byte after
                ' serialization, because two schema objects can describe the same content.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once; each candidate is written into s2
                        ' for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so leftover bytes from the previous
                            ' one do not affect the length or content test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot match, so the byte loop runs only when the
                            ' lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while bytes agree; the loop stops at the
                                ' first mismatch or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the schema is
                                ' already present and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams, including when the early Return
                        ' above runs.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched; a
                ' same-namespace schema with different content is added beside the existing one,
                ' not replacing it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_TenorLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_TenorLimitCalsavoRow)
            
            ''' <summary>
            ''' Column fields for the tenor table; the constructors below set them through InitClass
            ''' or InitVars, and the getters return them as they stand.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnTenor As Global.System.Data.DataColumn
            
            Private columnActiveFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs, and it is the name the owning
                ' DataSet uses to find this table.
                Me.TableName = "_Limit_TenorLimitCalsavo"
                ' BeginInit and EndInit bracket InitClass so the table counts as initializing
                ' while its schema is set up.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies settings from an existing DataTable that belongs to a DataSet, with the
                ' same only-when-different rule for CaseSensitive, Locale and Namespace as the
                ' price-limit table.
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
                ' Prefix and MinimumCapacity are copied in every case.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' After the base restores the serialized columns, InitVars binds the fields below
                ' so the typed column properties do not return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the fund code column field, which is Nothing if InitClass or
                    ' InitVars did not set it.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the tenor column field as set by InitClass or InitVars.
                    Return Me.columnTenor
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
            
        End Class
        
    End Class
    
End Namespace
