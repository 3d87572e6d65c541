' Defines two nested tables of a typed DataSet. The first is a complete table of nine columns
' keyed by a non-null, unique qEvtID string. InitClass builds its columns with type, null and
' length rules, and InitVars rebinds the column fields by name when the columns already exist.
' Every row is created through NewRowFromBuilder, so casts to the typed row hold, and each change
' or delete override raises the untyped base event before its typed event. GetTypedTableSchema
' describes the table for XML and registers the dataset schema with the caller's schema set. The
' second table holds many declaration columns and has constructors, column accessors and row
' access by index.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoEqtEvtDeclareManualTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDeclareManualTrnRow)
            
            ''' <summary>
            ''' Returns a new instance of this table type, so base DataTable operations that create
            ''' a fresh table, such as Clone and Copy, produce this typed table and not a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoEqtEvtDeclareManualTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to the column of the same name that is already in Columns,
            ''' for when the columns exist before the fields are set. A name with no matching column
            ''' leaves its field Nothing, and later code reading that field gets Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEvtID = Me.Columns("qEvtID")
                Me.columnqStockCode = Me.Columns("qStockCode")
                Me.columnExDate = Me.Columns("ExDate")
                Me.columnPayDate = Me.Columns("PayDate")
                Me.columnDescription = Me.Columns("Description")
                Me.columnManualFlag = Me.Columns("ManualFlag")
                Me.columnUploadDate = Me.Columns("UploadDate")
                Me.columnKeyInDate = Me.Columns("KeyInDate")
                Me.columnKeyInBy = Me.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the nine columns in a fixed order, then applies the key, null and length
            ''' rules. The order sets each column's ordinal, so code that reads row values by
            ''' position depends on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each value a child element of its row when the table
                ' is written as XML, not an attribute.
                Me.columnqEvtID = New Global.System.Data.DataColumn("qEvtID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtID)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnManualFlag = New Global.System.Data.DataColumn("ManualFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManualFlag)
                Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadDate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument, true, makes this unique constraint the primary key. qEvtID
                ' then becomes the table key, Rows.Find looks rows up by it, and adding a second
                ' row with the same qEvtID fails.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEvtID}, true))
                ' AllowDBNull false is set here and on every other column below. Adding a row that
                ' leaves any of them null fails.
                Me.columnqEvtID.AllowDBNull = false
                Me.columnqEvtID.Unique = true
                ' MaxLength applies to string columns. Assigning a longer value, for example 21
                ' characters to qEvtID, fails; the value is not truncated.
                Me.columnqEvtID.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnExDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' New rows take this shared default for PayDate, so PayDate need not be assigned
                ' before the row is added. ExDate, UploadDate and KeyInDate have no default and
                ' must be set.
                Me.columnPayDate.DefaultValue = CType(BoEqtEvtDeclareManualTrnDataTable.columnPayDate_defaultValue,Object)
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 250
                Me.columnManualFlag.AllowDBNull = false
                Me.columnUploadDate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoEqtEvtDeclareManualTrnRow() As BoEqtEvtDeclareManualTrnRow
                ' NewRow goes through NewRowFromBuilder below, so this cast succeeds. The row
                ' returned is detached and joins the table only through Rows.Add, which is where
                ' the null and key rules are checked.
                Return CType(Me.NewRow,BoEqtEvtDeclareManualTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates is built here, including rows made while loading or
                ' merging data, which is what lets the typed row casts in this class succeed.
                Return New BoEqtEvtDeclareManualTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it stores. It must agree with the type
                ' built in NewRowFromBuilder, or typed access breaks.
                Return GetType(BoEqtEvtDeclareManualTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before handlers of the typed event raised next. The typed event wraps the
                ' same row and action, such as Add or Change.
                MyBase.OnRowChanged(e)
                RaiseEvent BoEqtEvtDeclareManualTrnRowChanged(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Keeps the same order as OnRowChanged, base event first and typed event second,
                ' but fires before the change takes effect on the row.
                MyBase.OnRowChanging(e)
                RaiseEvent BoEqtEvtDeclareManualTrnRowChanging(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after deletion, when the row is in the Deleted state. Handlers can read
                ' only its Original version; reading current values throws.
                MyBase.OnRowDeleted(e)
                RaiseEvent BoEqtEvtDeclareManualTrnRowDeleted(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                RaiseEvent BoEqtEvtDeclareManualTrnRowDeleting(Me, New BoEqtEvtDeclareManualTrnRowChangeEvent(CType(e.Row,BoEqtEvtDeclareManualTrnRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtEvtDeclareManualTrnRow(ByVal row As BoEqtEvtDeclareManualTrnRow)
                ' Rows.Remove deletes the row and accepts that deletion at once, so no pending
                ' delete remains. An adapter update run afterwards has no deletion of this row to
                ' send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes a table of this kind. The type is an optional
            ''' inline schema followed by one diffgram, with the dataset namespace and this table's
            ''' type name as fixed attributes. As a side effect, it adds the dataset's schema to xs
            ''' unless the check below finds it already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its schema; its
                ' tables and rows are never used.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' First slot: zero or more elements (MinOccurs 0, MaxOccurs unbounded) from the
                ' XML Schema namespace, where an inline schema written ahead of the data fits. Lax
                ' processing validates them only when a matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second slot: exactly one element from the diffgram namespace, because MinOccurs
                ' is 1 and MaxOccurs keeps its default of 1. This element carries the row data
                ' together with its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes use fixed values, the dataset's Namespace and this table's class
                ' name. A reader of the schema can therefore tie the element back to this table
                ' type within that namespace.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtEvtDeclareManualTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' From here on the code deals only with the dataset schema. The type built above
                ' is returned unchanged on every path.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for the dataset's
                ' target namespace. Otherwise the code falls through to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1, and each candidate from xs is written
                        ' into s2 inside the loop, so both sides are compared as serialized bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so bytes
                            ' from the previous candidate cannot affect the length check or the
                            ' scan.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The lengths are compared first as a cheap filter. For example, a
                            ' 900-byte candidate against a 1000-byte s1 is skipped without reading
                            ' either stream.
                            If (s1.Length = s2.Length) Then
                                ' Write left both streams at their ends, so they are rewound to
                                ' the start before the byte scan.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time while the bytes read
                                ' agree. With two 1000-byte streams that differ at the fifth byte,
                                ' the loop stops with s1 at position 5, the check below fails, and
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the search ends and
                                ' returns type without adding dsSchema. The Finally block still
                                ' closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, including the early return and
                        ' any exception raised while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no candidate passed the check.
                ' Add then registers dsSchema next to any schemas xs already holds in that
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoEqtEvtDeclareTrnSelectStatusDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoEqtEvtDeclareTrnSelectStatusRow)
            
            ''' <summary>
            ''' There is one field per column. The public constructor fills them through InitClass
            ''' and the serialization constructor through InitVars. The accessor properties below
            ''' return them as stored, Nothing until one of those has run.
            ''' </summary>
            Private columnDECLAREID As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTrnDesc As Global.System.Data.DataColumn
            
            Private columnDeclareDate As Global.System.Data.DataColumn
            
            Private columnExecuteDate As Global.System.Data.DataColumn
            
            Private columnTBasis As Global.System.Data.DataColumn
            
            Private columnRIGHTSCODE As Global.System.Data.DataColumn
            
            Private columnRIGHTSNAME As Global.System.Data.DataColumn
            
            Private columnRIGHTSDESC As Global.System.Data.DataColumn
            
            Private columnExercisePrice As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnDivRate As Global.System.Data.DataColumn
            
            Private columnTEDivRate As Global.System.Data.DataColumn
            
            Private columnTaxRate As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnMSTCOUNT As Global.System.Data.DataColumn
            
            Private columnTRNCOUNT As Global.System.Data.DataColumn
            
            Private columnDECSTATUS As Global.System.Data.DataColumn
            
            Private columnSELECTDATE As Global.System.Data.DataColumn
            
            Private columnRoundOption As Global.System.Data.DataColumn
            
            Private columnRoundDecPoint As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnOthDivFeeRate As Global.System.Data.DataColumn
            
            Private columnReinvestmentPrice As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnSettleCurr As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName first, then calls InitClass between BeginInit and EndInit, so
            ''' building the schema counts as a single initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoEqtEvtDeclareTrnSelectStatus"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from table, never its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when table's value differs from
            ''' its DataSet's, so inherited values stay inherited here too. table must belong to a
            ''' DataSet, because table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two culture objects with the
                ' same name count as equal and nothing is copied.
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
            
            ''' <summary>
            ''' Serialization constructor. The base restores the columns and data from info, and
            ''' InitVars then binds the column fields to those restored columns by name. Without
            ''' that call the fields stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns its stored field, so callers can use the column object
            ''' in expressions, sorting or row indexing without looking it up by a name string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DECLAREIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDECLAREID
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
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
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
            Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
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
            Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RIGHTSCODEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRIGHTSCODE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RIGHTSNAMEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRIGHTSNAME
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RIGHTSDESCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRIGHTSDESC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExercisePrice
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
            Public ReadOnly Property DivRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TEDivRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTEDivRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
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
            Public ReadOnly Property MSTCOUNTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMSTCOUNT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRNCOUNTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRNCOUNT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DECSTATUSColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDECSTATUS
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SELECTDATEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSELECTDATE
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthDivFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthDivFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReinvestmentPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReinvestmentPrice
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
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
            ''' Browsable(false) hides the property from designer property grids.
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
            ''' Casts the row at index to the typed row. An index outside 0 to Count minus one
            ''' throws. A row marked Deleted is returned too, though reading its current values
            ''' fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoEqtEvtDeclareTrnSelectStatusRow
                Get
                    Return CType(Me.Rows(index),pBoEqtEvtDeclareTrnSelectStatusRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared with the typed handler delegate, so handlers get the row as the typed row
            ''' class rather than as a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanging As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
            ''' <summary>
            ''' Companion to the changing event above; it uses the same delegate, for handlers that
            ''' react once a row change is done.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnSelectStatusRowChanged As pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
