' Defines parts of a typed ADO.NET DataSet: a table of benchmark index settings and the start of a
' table of index types. In the settings table, each row is keyed by a unique qIndexBenchmark and
' holds a type, two dates, a plus value, a rounding count, three sub-index/rate pairs and key-in
' details. InitClass creates the columns in a fixed order, and that order is the order the Add
' overload writes values in. InitVars re-binds the cached column fields after cloning or
' deserialization. NewRow goes through NewRowFromBuilder, so every row is the typed row class, and
' the OnRow* overrides forward base row events as typed events. GetTypedTableSchema registers the
' dataset schema in a schema set unless a byte-identical copy is already there.
Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexSpecialIndexCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexSpecialIndexCalsavoRow)
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised by the OnRow* overrides below
            ''' after the base handlers have run; each carries the row cast to the typed row class
            ''' and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSpecialIndexCalsavoRowChanging As LorvoVexSpecialIndexCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSpecialIndexCalsavoRowChanged As LorvoVexSpecialIndexCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The deleting pair follows the same pattern: Deleting fires while the row can still
            ''' be read, and Deleted fires once it is marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSpecialIndexCalsavoRowDeleting As LorvoVexSpecialIndexCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSpecialIndexCalsavoRowDeleted As LorvoVexSpecialIndexCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexSpecialIndexCalsavoRow(ByVal row As LorvoVexSpecialIndexCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexSpecialIndexCalsavoRow(ByVal qIndexBenchmark As String, ByVal qIndexType As String, ByVal InceptionDate As Date, ByVal FinancialYearEnd As Date, ByVal BenchmarkPlus As Double, ByVal RoundDec As Integer, ByVal SubIndexA As String, ByVal RateA As Double, ByVal SubIndexB As String, ByVal RateB As Double, ByVal SubIndexC As String, ByVal RateC As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexSpecialIndexCalsavoRow
                Dim rowLorvoVexSpecialIndexCalsavoRow As LorvoVexSpecialIndexCalsavoRow = CType(Me.NewRow,LorvoVexSpecialIndexCalsavoRow)
                ' ItemArray assigns by position, so this array must follow the column order
                ' created in InitClass; for example, element 5 (RoundDec) lands in the Integer
                ' column and element 7 (RateA) in the Double column. Reordering either side would
                ' shift values into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qIndexBenchmark, qIndexType, InceptionDate, FinancialYearEnd, BenchmarkPlus, RoundDec, SubIndexA, RateA, SubIndexB, RateB, SubIndexC, RateC, KeyInDate, KeyInBy}
                rowLorvoVexSpecialIndexCalsavoRow.ItemArray = columnValuesArray
                ' Adding checks the constraints set in InitClass: a second row with an existing
                ' qIndexBenchmark raises a ConstraintException, and a column left without a value
                ' is rejected because every column disallows DBNull; in either case the row is not
                ' added.
                Me.Rows.Add(rowLorvoVexSpecialIndexCalsavoRow)
                Return rowLorvoVexSpecialIndexCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqIndexBenchmark(ByVal qIndexBenchmark As String) As LorvoVexSpecialIndexCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qIndexBenchmark}),LorvoVexSpecialIndexCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexSpecialIndexCalsavoDataTable = CType(MyBase.Clone,LorvoVexSpecialIndexCalsavoDataTable)
                ' Without this step, the typed column properties and the Add overload's companions
                ' on the clone would refer to no column at all.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets DataTable's own copying operations, such as Clone, produce this typed class
                ' instead of a plain DataTable.
                Return New LorvoVexSpecialIndexCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnqIndexType = MyBase.Columns("qIndexType")
                Me.columnInceptionDate = MyBase.Columns("InceptionDate")
                Me.columnFinancialYearEnd = MyBase.Columns("FinancialYearEnd")
                Me.columnBenchmarkPlus = MyBase.Columns("BenchmarkPlus")
                Me.columnRoundDec = MyBase.Columns("RoundDec")
                Me.columnSubIndexA = MyBase.Columns("SubIndexA")
                Me.columnRateA = MyBase.Columns("RateA")
                Me.columnSubIndexB = MyBase.Columns("SubIndexB")
                Me.columnRateB = MyBase.Columns("RateB")
                Me.columnSubIndexC = MyBase.Columns("SubIndexC")
                Me.columnRateC = MyBase.Columns("RateC")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                Me.columnqIndexType = New Global.System.Data.DataColumn("qIndexType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexType)
                Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInceptionDate)
                Me.columnFinancialYearEnd = New Global.System.Data.DataColumn("FinancialYearEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFinancialYearEnd)
                Me.columnBenchmarkPlus = New Global.System.Data.DataColumn("BenchmarkPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBenchmarkPlus)
                Me.columnRoundDec = New Global.System.Data.DataColumn("RoundDec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundDec)
                Me.columnSubIndexA = New Global.System.Data.DataColumn("SubIndexA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubIndexA)
                Me.columnRateA = New Global.System.Data.DataColumn("RateA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRateA)
                Me.columnSubIndexB = New Global.System.Data.DataColumn("SubIndexB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubIndexB)
                Me.columnRateB = New Global.System.Data.DataColumn("RateB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRateB)
                Me.columnSubIndexC = New Global.System.Data.DataColumn("SubIndexC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubIndexC)
                Me.columnRateC = New Global.System.Data.DataColumn("RateC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRateC)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True marks this unique constraint as the primary key, which is what
                ' Rows.Find in FindByqIndexBenchmark needs; without a primary key, Find throws.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqIndexBenchmark}, true))
                ' qIndexBenchmark is required, unique and at most 20 characters long.
                Me.columnqIndexBenchmark.AllowDBNull = false
                Me.columnqIndexBenchmark.Unique = true
                Me.columnqIndexBenchmark.MaxLength = 20
                ' Every column is declared non-null. The string limits are 10 characters for
                ' qIndexType and 20 for the sub-index names and KeyInBy; date and numeric columns
                ' carry no length limit.
                Me.columnqIndexType.AllowDBNull = false
                Me.columnqIndexType.MaxLength = 10
                Me.columnInceptionDate.AllowDBNull = false
                Me.columnFinancialYearEnd.AllowDBNull = false
                Me.columnBenchmarkPlus.AllowDBNull = false
                Me.columnRoundDec.AllowDBNull = false
                Me.columnSubIndexA.AllowDBNull = false
                Me.columnSubIndexA.MaxLength = 20
                Me.columnRateA.AllowDBNull = false
                Me.columnSubIndexB.AllowDBNull = false
                Me.columnSubIndexB.MaxLength = 20
                Me.columnRateB.AllowDBNull = false
                Me.columnSubIndexC.AllowDBNull = false
                Me.columnSubIndexC.MaxLength = 20
                Me.columnRateC.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexSpecialIndexCalsavoRow() As LorvoVexSpecialIndexCalsavoRow
                Return CType(Me.NewRow,LorvoVexSpecialIndexCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexSpecialIndexCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexSpecialIndexCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexSpecialIndexCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexSpecialIndexCalsavoRowChanged(Me, New LorvoVexSpecialIndexCalsavoRowChangeEvent(CType(e.Row,LorvoVexSpecialIndexCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The changing phase fires before the change is committed, so a handler that
                ' throws here stops the edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexSpecialIndexCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexSpecialIndexCalsavoRowChanging(Me, New LorvoVexSpecialIndexCalsavoRowChangeEvent(CType(e.Row,LorvoVexSpecialIndexCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is marked Deleted, and reading its current values in a handler
                ' throws DeletedRowInaccessibleException; only original versions remain readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexSpecialIndexCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexSpecialIndexCalsavoRowDeleted(Me, New LorvoVexSpecialIndexCalsavoRowChangeEvent(CType(e.Row,LorvoVexSpecialIndexCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexSpecialIndexCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexSpecialIndexCalsavoRowDeleting(Me, New LorvoVexSpecialIndexCalsavoRowChangeEvent(CType(e.Row,LorvoVexSpecialIndexCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexSpecialIndexCalsavoRow(ByVal row As LorvoVexSpecialIndexCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies both the namespace value and the schema to
                ' register.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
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
                attribute2.FixedValue = "LorvoVexSpecialIndexCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for this target
                ' namespace; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are written to memory streams so they can be compared by
                        ' their serialized bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating before each write keeps leftover bytes from a longer
                            ' earlier schema out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot be equal, so only schemas of equal length
                            ' get the byte-by-byte check.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances through both streams together while the bytes match,
                                ' stopping at the first mismatch or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOIndexTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOIndexTypeCalsavoRow)
            
            ''' <summary>
            ''' Cached references to this table's five columns, returned directly by the typed
            ''' column properties; they must be reassigned whenever the columns are created or
            ''' restored.
            ''' </summary>
            Private columnqIndexType As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnCategory As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOIndexTypeCalsavo"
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
                ' Locales are compared by their string names rather than as objects.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIndexType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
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
            Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCategory
                End Get
            End Property
            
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOIndexTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOIndexTypeCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOIndexTypeCalsavoRowChanging As aaDORDAVIOIndexTypeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
