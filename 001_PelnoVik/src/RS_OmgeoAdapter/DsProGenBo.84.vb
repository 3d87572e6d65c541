' Defines a DataSet with two nested typed tables whose rows are read and written through typed
' members rather than raw column names. BoAAAPHMTrnDataTable holds eight columns, none of which
' accepts DBNull, and the string columns have length limits. It offers typed add, remove and index
' access, and re-raises the four base row events with a typed argument. Its GetTypedTableSchema
' adds the DataSet's schema to a caller's XmlSchemaSet at most once per identical copy.
' BoAAAPHMExcelColDataTable follows the same pattern with four columns. In both tables the cached
' column fields are filled either by InitClass when a table is built or by InitVars when it is
' cloned or deserialized, and the accessors return Nothing until one of these has run.
Imports System.Runtime.Serialization
Imports System.Xml
Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XmlSerializer call the shared GetTypedTableSchema
    ''' method for this table's schema instead of reflecting over its members.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class BoAAAPHMTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMTrnRow)
        
        ''' <summary>
        ''' Each column field caches the DataColumn it names, so the accessors and rows reach a
        ''' column without a lookup by name. InitClass sets these fields for a newly built table,
        ''' and InitVars sets them after a clone or deserialization.
        ''' </summary>
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnExtFundCode As Global.System.Data.DataColumn
        
        Private columnExtStockCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnExtUFV As Global.System.Data.DataColumn
        
        Private columnHoldingDiff As Global.System.Data.DataColumn
        
        Private columnMatchStatusDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass runs, so the columns are added to a table that
            ' already has its final name.
            MyBase.New
            Me.TableName = "BoAAAPHMTrn"
            ' BeginInit and EndInit bracket the column setup so the table treats the adds and
            ' constraint settings as a single initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ' Namespace are copied only when they differ from the owning DataSet's values, so
            ' otherwise they keep following the DataSet. The source table must belong to a
            ' DataSet, because table.DataSet is read without a check. No columns or rows are
            ' copied, and the column fields are left unset.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two different CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the cached fields to those restored columns by name, since
            ' InitClass is not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column rather than looking it up. The value is Nothing if
                ' neither InitClass nor InitVars has run for this instance.
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property ExtUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtUFV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoldingDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoldingDiff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchStatusDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchStatusDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows. This includes rows whose state is Deleted until
                ' AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMTrnRow
            Get
                ' The cast cannot fail for rows this table created, because NewRowFromBuilder only
                ' builds BoAAAPHMTrnRow objects. An index outside 0 to Count-1 throws from the
                ' Rows collection.
                Return CType(Me.Rows(index),BoAAAPHMTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, after the base class has
        ''' raised its untyped events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTrnRowChanging As BoAAAPHMTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTrnRowChanged As BoAAAPHMTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTrnRowDeleting As BoAAAPHMTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTrnRowDeleted As BoAAAPHMTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAPHMTrnRow(ByVal row As BoAAAPHMTrnRow)
            ' The row has to come from this table's NewRow or NewBoAAAPHMTrnRow and must not
            ' already belong to a table. The column rules set in InitClass are applied when it is
            ' added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAPHMTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ExtUFV As Decimal, ByVal HoldingDiff As Decimal, ByVal MatchStatusDesc As String) As BoAAAPHMTrnRow
            Dim rowBoAAAPHMTrnRow As BoAAAPHMTrnRow = CType(Me.NewRow,BoAAAPHMTrnRow)
            ' The array order must match the column order in InitClass. For example, the arguments
            ' (date, "F1", "S1", "Q1", "QS1", 100.5D, -2D, "Matched") put 100.5 in ExtUFV at
            ' ordinal 5 and -2 in HoldingDiff at ordinal 6.
            Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, ExtUFV, HoldingDiff, MatchStatusDesc}
            ' The values are set on the detached row first, so the row enters the table fully
            ' populated and the non-null columns are satisfied when Rows.Add runs.
            rowBoAAAPHMTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAPHMTrnRow)
            Return rowBoAAAPHMTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ' InitVars then rebinds the cached fields to the columns the clone actually holds,
            ' found by name.
            Dim cln As BoAAAPHMTrnDataTable = CType(MyBase.Clone,BoAAAPHMTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this override, so they return this typed class instead
            ' of a plain DataTable.
            Return New BoAAAPHMTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name and returns Nothing when the table has no column of that
            ' name. A renamed column would therefore leave its field and accessor unset.
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
            Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnExtUFV = MyBase.Columns("ExtUFV")
            Me.columnHoldingDiff = MyBase.Columns("HoldingDiff")
            Me.columnMatchStatusDesc = MyBase.Columns("MatchStatusDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the adds fixes the ordinals 0 to 7 that AddBoAAAPHMTrnRow's value array
            ' depends on. MappingType.Element makes each column serialize as a child element in
            ' XML.
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnExtFundCode = New Global.System.Data.DataColumn("ExtFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New Global.System.Data.DataColumn("ExtStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnExtUFV = New Global.System.Data.DataColumn("ExtUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFV)
            Me.columnHoldingDiff = New Global.System.Data.DataColumn("HoldingDiff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldingDiff)
            Me.columnMatchStatusDesc = New Global.System.Data.DataColumn("MatchStatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatusDesc)
            ' Every column rejects DBNull, so a row can be added only when all eight values are
            ' set. qFundCode allows at most 15 characters and the other string columns allow at
            ' most 50. The Date and Decimal columns have no length limit.
            Me.columnValueDate.AllowDBNull = false
            Me.columnExtFundCode.AllowDBNull = false
            Me.columnExtFundCode.MaxLength = 50
            Me.columnExtStockCode.AllowDBNull = false
            Me.columnExtStockCode.MaxLength = 50
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnExtUFV.AllowDBNull = false
            Me.columnHoldingDiff.AllowDBNull = false
            Me.columnMatchStatusDesc.AllowDBNull = false
            Me.columnMatchStatusDesc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAPHMTrnRow() As BoAAAPHMTrnRow
            ' The new row stays detached until AddBoAAAPHMTrnRow(row) adds it. All eight columns
            ' should be filled before then, because none accepts DBNull.
            Return CType(Me.NewRow,BoAAAPHMTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this override, so every row the table creates is a BoAAAPHMTrnRow. This
            ' is what keeps the casts in Item and in the event overrides valid.
            Return New BoAAAPHMTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type it holds, for example when it allocates row
            ' arrays.
            Return GetType(BoAAAPHMTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event is raised only when it has subscribers,
            ' which is checked through the hidden backing delegate field VB creates for the event.
            ' The typed argument carries the same row, cast, and the same action.
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAPHMTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTrnRowChanged(Me, New BoAAAPHMTrnRowChangeEvent(CType(e.Row,BoAAAPHMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the event that fires before a change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAPHMTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTrnRowChanging(Me, New BoAAAPHMTrnRowChangeEvent(CType(e.Row,BoAAAPHMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raises the typed Deleted event after the base notification. The row passed on is
            ' already in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAPHMTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTrnRowDeleted(Me, New BoAAAPHMTrnRowChangeEvent(CType(e.Row,BoAAAPHMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raises the typed Deleting event before the deletion takes effect, after the base
            ' handlers have run.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAPHMTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMTrnRowDeleting(Me, New BoAAAPHMTrnRowChangeEvent(CType(e.Row,BoAAAPHMTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAPHMTrnRow(ByVal row As BoAAAPHMTrnRow)
            ' Rows.Remove takes the row out of the collection entirely. Unlike calling Delete on
            ' the row, it leaves no Deleted row behind for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type XmlSerializer uses for this table. It is a sequence of two
            ' wildcards: any number of elements from the XML Schema namespace, followed by one
            ' diffgram element. Two fixed attributes name the DataSet namespace and this table
            ' type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is how the schema object model expresses an unbounded
            ' count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram element
            ' is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAPHMTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs only if no identical copy is already registered
            ' under the same target namespace. For example, when two tables of this DataSet are
            ' serialized together, the second call finds the first call's schema and returns
            ' without adding it again.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each candidate schema in xs with
                    ' the same target namespace is then written to s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 for each candidate stops bytes left over from a longer
                        ' earlier schema from affecting the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The cheap length check comes first. Schemas of different byte length are
                        ' skipped without a byte-by-byte read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first byte pair that differs. Reaching the end of s1 is then treated
                            ' as a match, and the method returns without adding.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds nothing under this target namespace or when no candidate
            ' matched. The DataSet schema is then registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAPHMExcelColDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMExcelColRow)
        
        ''' <summary>
        ''' The four cached column fields of this table follow the same rule as the first table's
        ''' fields: they stay Nothing until InitClass or InitVars assigns them.
        ''' </summary>
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnExtFundCodeCol As Global.System.Data.DataColumn
        
        Private columnExtStockCodeCol As Global.System.Data.DataColumn
        
        Private columnExtUFVCol As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' As in the first table, the name is set before InitClass runs inside BeginInit and
            ' EndInit, so the columns are set up on an already named table.
            Me.TableName = "BoAAAPHMExcelCol"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings only where they differ from the source table's DataSet.
            ' The source table must belong to a DataSet. No columns are copied, and the column
            ' fields stay unset.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' After the base constructor restores the serialized columns, InitVars rebinds the
            ' four cached fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column, which is Nothing before initialization.
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtFundCodeColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtFundCodeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtStockCodeColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtStockCodeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtUFVColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtUFVCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in Rows, including those marked Deleted until AcceptChanges
                ' runs.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMExcelColRow
            Get
                ' Casts the stored row to the typed row class. An out-of-range index throws from
                ' the Rows collection.
                Return CType(Me.Rows(index),BoAAAPHMExcelColRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the base row events for this table, with arguments typed to
        ''' BoAAAPHMExcelColRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowChanging As BoAAAPHMExcelColRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowChanged As BoAAAPHMExcelColRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowDeleting As BoAAAPHMExcelColRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowDeleted As BoAAAPHMExcelColRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
