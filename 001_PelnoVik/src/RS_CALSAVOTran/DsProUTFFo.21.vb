' Declares two strongly typed tables nested in the DsProUTFFo dataset: one holds string mapping
' rows that pair a source table, column and value with a destination table, column and value, and
' the other describes corporate-event records. Rows are made through NewRow, which the base
' DataTable routes to NewRowFromBuilder so every row is the typed row class, and values are loaded
' by position in the column order InitClass fixes. InitClass builds the columns once for a new
' table, while InitVars only re-binds the cached column fields to columns that already exist after
' a clone or deserialization. Row events from the base table are raised again as typed events only
' when a handler is attached. The shared schema method merges the dataset's XML schema into a
' schema set and skips it when a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempVVMappingDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempVVMappingRow)
        
        ''' <summary>
        ''' Builds, fills and appends a mapping row in one call, returning the row so the caller can
        ''' keep working with it once it is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTempVVMappingRow(ByVal Map_Code As String, ByVal Map_Section As String, ByVal Source_Table_Name As String, ByVal Source_Column_Name As String, ByVal Source_Column_Value As String, ByVal Destination_Table_Name As String, ByVal Destination_Column_Name As String, ByVal Destination_Column_Value As String) As TempVVMappingRow
            ' NewRow goes through the NewRowFromBuilder override below, so the row really is a
            ' TempVVMappingRow and this cast cannot fail on a type mismatch.
            Dim rowTempVVMappingRow As TempVVMappingRow = CType(Me.NewRow,TempVVMappingRow)
            ' The array order must match the order in which InitClass added the columns, because
            ' ItemArray assigns by position: the third argument, Source_Table_Name, lands in
            ' column index 2, and swapping two arguments here silently swaps their columns.
            Dim columnValuesArray() As Object = New Object() {Map_Code, Map_Section, Source_Table_Name, Source_Column_Name, Source_Column_Value, Destination_Table_Name, Destination_Column_Name, Destination_Column_Value}
            rowTempVVMappingRow.ItemArray = columnValuesArray
            ' The column rules from InitClass apply to these values, no nulls and at most 50
            ' characters each, so a longer string or a missing value ends in an exception instead
            ' of a stored row.
            Me.Rows.Add(rowTempVVMappingRow)
            Return rowTempVVMappingRow
        End Function
        
        ''' <summary>
        ''' Returns a copy of the table's structure whose column fields point at the copy's own
        ''' columns rather than at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new instance through CreateInstance and copies the column
            ' schema into it, but the copy's typed column fields are still empty at this point.
            Dim cln As TempVVMappingDataTable = CType(MyBase.Clone,TempVVMappingDataTable)
            ' Without this re-binding the column fields of the clone would stay Nothing, and
            ' anything reading them through the clone would fail.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy call this to get an empty instance, so returning the typed
            ' table is what lets the cast in Clone succeed.
            Return New TempVVMappingDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the existing columns up by name and caches them in the fields; it creates nothing,
        ''' so it is the step to use when the columns came from a clone or a serialized stream
        ''' instead of from InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The names must match those used in InitClass exactly; a name that is not in the
            ' collection makes the string indexer return Nothing, leaving that field empty.
            Me.columnMap_Code = MyBase.Columns("Map_Code")
            Me.columnMap_Section = MyBase.Columns("Map_Section")
            Me.columnSource_Table_Name = MyBase.Columns("Source_Table_Name")
            Me.columnSource_Column_Name = MyBase.Columns("Source_Column_Name")
            Me.columnSource_Column_Value = MyBase.Columns("Source_Column_Value")
            Me.columnDestination_Table_Name = MyBase.Columns("Destination_Table_Name")
            Me.columnDestination_Column_Name = MyBase.Columns("Destination_Column_Name")
            Me.columnDestination_Column_Value = MyBase.Columns("Destination_Column_Value")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns for a brand-new table and sets their rules; calling it on a
        ''' table that already has these columns would fail on the duplicate names, which is why
        ''' Clone uses InitVars instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is a string mapped as an XML element, with no expression, so it
            ' serializes as a child element of the row.
            Me.columnMap_Code = New Global.System.Data.DataColumn("Map_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_Code)
            Me.columnMap_Section = New Global.System.Data.DataColumn("Map_Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_Section)
            Me.columnSource_Table_Name = New Global.System.Data.DataColumn("Source_Table_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource_Table_Name)
            Me.columnSource_Column_Name = New Global.System.Data.DataColumn("Source_Column_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource_Column_Name)
            Me.columnSource_Column_Value = New Global.System.Data.DataColumn("Source_Column_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource_Column_Value)
            Me.columnDestination_Table_Name = New Global.System.Data.DataColumn("Destination_Table_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Table_Name)
            Me.columnDestination_Column_Name = New Global.System.Data.DataColumn("Destination_Column_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Column_Name)
            Me.columnDestination_Column_Value = New Global.System.Data.DataColumn("Destination_Column_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Column_Value)
            ' Every column is required and capped at 50 characters, so a mapping row is only valid
            ' when all eight strings are present and each is no longer than 50 characters.
            Me.columnMap_Code.AllowDBNull = false
            Me.columnMap_Code.MaxLength = 50
            Me.columnMap_Section.AllowDBNull = false
            Me.columnMap_Section.MaxLength = 50
            Me.columnSource_Table_Name.AllowDBNull = false
            Me.columnSource_Table_Name.MaxLength = 50
            Me.columnSource_Column_Name.AllowDBNull = false
            Me.columnSource_Column_Name.MaxLength = 50
            Me.columnSource_Column_Value.AllowDBNull = false
            Me.columnSource_Column_Value.MaxLength = 50
            Me.columnDestination_Table_Name.AllowDBNull = false
            Me.columnDestination_Table_Name.MaxLength = 50
            Me.columnDestination_Column_Name.AllowDBNull = false
            Me.columnDestination_Column_Name.MaxLength = 50
            Me.columnDestination_Column_Value.AllowDBNull = false
            Me.columnDestination_Column_Value.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that is not yet in the table; it must be added with Rows.Add, and
        ''' every column needs a value first because none of them accepts nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTempVVMappingRow() As TempVVMappingRow
            Return CType(Me.NewRow,TempVVMappingRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a new row object, which is how NewRow and
        ''' data loading both end up with the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempVVMappingRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so typed row arrays it builds have the
        ''' right element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempVVMappingRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so the untyped RowChanged listeners are notified before the
        ''' typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event field is Nothing while no handler is attached, so this check avoids
            ' building event arguments that nobody would receive.
            If (Not (Me.TempVVMappingRowChangedEvent) Is Nothing) Then
                ' The row is cast back to the typed row class, which always succeeds here because
                ' this table only creates TempVVMappingRow instances.
                RaiseEvent TempVVMappingRowChanged(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but for the notice sent before a change is applied, so
        ''' typed handlers see the row while the change is still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TempVVMappingRowChangingEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowChanging(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted; the typed event passes the same row and action the
        ''' base event received.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TempVVMappingRowDeletedEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowDeleted(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is deleted, giving typed handlers the row while it still holds its
        ''' current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TempVVMappingRowDeletingEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowDeleting(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending delete is kept for a later save to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTempVVMappingRow(ByVal row As TempVVMappingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table: an element sequence plus two fixed
        ''' attributes naming the dataset namespace and the table class, while making sure the
        ''' dataset's own schema is present in the given set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built only to read its namespace and its serializable schema; it
            ' holds no data.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of elements from the XML Schema namespace,
            ' including none, and is processed laxly so unknown content is not rejected.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one diffgram element, the format the dataset
            ' uses to write current and original row values.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the type to the dataset's namespace, so a reader
            ' can find the matching dataset schema in the set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TempVVMappingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is only added further down if no identical schema with the same
            ' target namespace is already in the set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each one is written out and
            ' compared byte for byte with this schema instead of being trusted by namespace alone.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1 and then reused as the reference
                    ' for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written so bytes from an earlier
                        ' schema cannot remain at its end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of exactly the same written length are compared further; a
                        ' difference in length alone rules a candidate out.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ; for two 10-byte streams that differ
                            ' at index 3, reading that byte leaves s1.Position at 4, not 10, so
                            ' there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the loop found no difference, so this
                            ' schema is already in the set and the type is returned without adding
                            ' it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every path, including the early return
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set has no schema for this namespace or none with identical bytes;
            ' in the second case a different schema with the same target namespace is added
            ' alongside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaUTFCorporateEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFCorporateEventRow)
        
        ''' <summary>
        ''' Creates a new, empty corporate-event table with its columns already defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns so the instance matches the table name the
            ' dataset and its schema use.
            Me.TableName = "aaUTFCorporateEvent"
            ' BeginInit and EndInit bracket the column setup in InitClass so it is handled as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table into a new typed table; columns and rows are not
        ''' copied, and the table passed in must belong to a dataset, because its DataSet is read
        ''' without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table differs
            ' from its dataset, so a value the table merely inherits stays inherited in the copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two locale objects with the same name
            ' count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because a table does not
            ' inherit them from its dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is read back: the base constructor restores the columns and
        ''' rows, then InitVars binds the column fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached column fields, which are Nothing until InitClass
        ''' or InitVars has run, so they are only usable on a fully built table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFDeclareIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFDeclareID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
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
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        ''' <summary>
        ''' The date columns, like every other column, are exposed only as DataColumn objects here;
        ''' their data types and rules come from how the table's columns were defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclareDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExecuteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatioType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldUnit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldUnit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldUnit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldUnit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewBonusUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewBonusUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewTotalUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewTotalUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundDecPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundDecPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the error-description column object itself; this property reads no row values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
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
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which still includes rows marked Deleted until changes are accepted;
        ''' Browsable false keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so table(i) returns the typed row at that position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFCorporateEventRow
            Get
                ' An index outside the row range throws from the base row collection, and a row
                ' returned here may be marked Deleted, in which case reading its current values
                ' fails.
                Return CType(Me.Rows(index),aaUTFCorporateEventRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events carry the row already cast to aaUTFCorporateEventRow; each one stays
        ''' Nothing while no handler is attached, the same condition the TempVVMapping overrides
        ''' test before raising their events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowChanging As aaUTFCorporateEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowChanged As aaUTFCorporateEventRowChangeEventHandler
        
        ''' <summary>
        ''' Announces a row that is about to be deleted, passing the row while its values can still
        ''' be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowDeleting As aaUTFCorporateEventRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
