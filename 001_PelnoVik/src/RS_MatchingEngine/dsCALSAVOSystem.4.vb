' Holds two typed DataTable classes nested in a DataSet: the closing members of one table and the
' whole of a second table. The second table has six required string columns keyed on qTrnCode.
' InitClass builds the columns once at construction, and InitVars looks them up again by name
' after deserialization or Clone, so the column properties can return cached DataColumn fields.
' Every row change passes through the overridden OnRow hooks, which run the base handling first
' and then raise a typed event only when something has subscribed. GetTypedTableSchema describes
' each table for XML serialization and adds the dataset's schema to the caller's set only when no
' matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOInvestmentTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOInvestmentTypeCalsavoRow)
            
            ''' <summary>
            ''' DataTable calls this whenever it creates a row, for NewRow or while loading, so
            ''' every row in this table is of the typed class; the casts in the OnRow hooks depend
            ''' on that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOInvestmentTypeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to expect, for example when it builds row
            ''' arrays; it must agree with the type that NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOInvestmentTypeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Calling the base first lets DataTable run its own RowChanged handling before the
            ''' typed event is raised, so plain and typed subscribers both see the finished change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In Visual Basic, the hidden ...Event field holds the attached delegates and is
                ' Nothing when no handler is attached, so no event-args object is created in that
                ' case.
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast cannot fail because every row in this table comes from
                    ' NewRowFromBuilder; e.Action passes the kind of change through unchanged.
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowChanged(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers run before the change is committed, and an exception thrown by a handler
            ''' propagates out of the operation that caused the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowChanging(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row has been marked deleted, so handlers that read its current
            ''' column values will get an exception; only its original version is still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowDeleted(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row still holds its values, which makes this the last point where
            ''' handlers can read them normally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowDeleting(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete, so
            ''' the row does not appear as a pending deletion in GetChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Static schema callback that takes no table instance. It returns a complex type for
            ''' one table (a sequence of two wildcards plus two fixed attributes) and, as a side
            ''' effect, makes sure the dataset schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A separate dataset instance is built only to read its Namespace and its
                ' serializable schema; no data is put into it.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' which is where an inline schema would be placed.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only when a matching definition is
                ' known and otherwise accepts it unchecked.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace (MinOccurs 1, MaxOccurs left at 1); that element carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values tie the wire type to this dataset's namespace and to
                ' the table type name, so a reader can map the element back to
                ' aaDORDAVIOInvestmentTypeCalsavoDataTable.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOInvestmentTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                ' Attaching the sequence as the particle puts both wildcards in order inside the
                ' returned type.
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When schemas already exist for this target namespace, they are searched for one
                ' whose written form matches the dataset schema, so the same schema is not
                ' registered twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate is written
                        ' into s2, which is emptied by SetLength(0) before reuse.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter, so the byte comparison
                            ' runs only for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them positioned at
                                ' their ends.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, so the two stay in
                                ' step; the loop ends at the first unequal pair or when s1 has
                                ' been read to its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the method
                                ' returns without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched; adding dsSchema
                ' lets the type's references resolve against the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOTransactionCalsavoListDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoListRow)
            
            ''' <summary>
            ''' The six column fields are filled by InitClass in a newly built table and by InitVars
            ''' after deserialization or cloning; the column properties return them directly and
            ''' give Nothing if neither method has run.
            ''' </summary>
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTrnDesc As Global.System.Data.DataColumn
            
            Private columnEPFTrnCode As Global.System.Data.DataColumn
            
            Private columnEPFTrnCodeRev As Global.System.Data.DataColumn
            
            Private columnRunNoPrefix As Global.System.Data.DataColumn
            
            Private columnEInvClassification As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOTransactionCalsavoList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the dataset's value; otherwise
                ' this table keeps inheriting it from whatever dataset contains it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so a table using the dataset's
                ' culture is not pinned to a separate culture of its own.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is copied only when the source table
                ' overrode the dataset's namespace.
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
            Public ReadOnly Property EPFTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTrnCodeRevColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTrnCodeRev
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RunNoPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRunNoPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvClassificationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvClassification
                End Get
            End Property
            
            ''' <summary>
            ''' Count returns Rows.Count; Browsable(false) hides it from designer property grids.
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
            ''' The index goes straight to Rows, so an index outside the range 0 to Count-1 throws
            ''' instead of returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOTransactionCalsavoListRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOTransactionCalsavoListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the OnRow overrides below, and always after
            ''' the base DataTable event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowChanging As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowChanged As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowDeleting As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoListRowDeleted As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table and must not already belong to a table;
            ''' Rows.Add enforces both conditions and checks the constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoListRow(ByVal row As paaDORDAVIOTransactionCalsavoListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row, fills it through ItemArray in column order and adds it. All six
            ''' columns disallow null, so passing Nothing for any of them causes a rejection when
            ''' the row is added. A duplicate qTrnCode breaks the primary key, and a qTrnCode such
            ''' as "ABC", three characters against MaxLength 2, is also rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOTransactionCalsavoListRow(ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal EPFTrnCode As String, ByVal EPFTrnCodeRev As String, ByVal RunNoPrefix As String, ByVal EInvClassification As String) As paaDORDAVIOTransactionCalsavoListRow
                Dim rowpaaDORDAVIOTransactionCalsavoListRow As paaDORDAVIOTransactionCalsavoListRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoListRow)
                ' Array positions follow the order in which InitClass added the columns; position
                ' 0 is the key column.
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc, EPFTrnCode, EPFTrnCodeRev, RunNoPrefix, EInvClassification}
                rowpaaDORDAVIOTransactionCalsavoListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoListRow)
                Return rowpaaDORDAVIOTransactionCalsavoListRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key set in InitClass and returns Nothing when no
            ''' row has that qTrnCode; string matching follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoListRow
                Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoListRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars
            ''' then points the typed fields at the clone's own columns; without it they would still
            ''' refer to the original table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIOTransactionCalsavoListDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this, so their results are of this typed class and not
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOTransactionCalsavoListDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so a column missing from the current schema leaves its
            ''' field as Nothing and no exception is raised here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnEPFTrnCode = MyBase.Columns("EPFTrnCode")
                Me.columnEPFTrnCodeRev = MyBase.Columns("EPFTrnCodeRev")
                Me.columnRunNoPrefix = MyBase.Columns("RunNoPrefix")
                Me.columnEInvClassification = MyBase.Columns("EInvClassification")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, and
                ' AddpaaDORDAVIOTransactionCalsavoListRow relies on that order. Reordering them here
                ' without changing the array there would put values in the wrong columns.
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnEPFTrnCode = New Global.System.Data.DataColumn("EPFTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTrnCode)
                Me.columnEPFTrnCodeRev = New Global.System.Data.DataColumn("EPFTrnCodeRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTrnCodeRev)
                Me.columnRunNoPrefix = New Global.System.Data.DataColumn("RunNoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRunNoPrefix)
                Me.columnEInvClassification = New Global.System.Data.DataColumn("EInvClassification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvClassification)
                ' The final True makes Constraint1 the primary key, which FindByqTrnCode depends
                ' on; setting Unique on the next lines matches the constraint and adds no further
                ' rule.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.Unique = true
                ' The key is limited to two characters; the other limits are TrnDesc 30, the two
                ' EPF codes 5 each, RunNoPrefix 1 and EInvClassification 5.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
                Me.columnEPFTrnCode.AllowDBNull = false
                Me.columnEPFTrnCode.MaxLength = 5
                Me.columnEPFTrnCodeRev.AllowDBNull = false
                Me.columnEPFTrnCodeRev.MaxLength = 5
                Me.columnRunNoPrefix.AllowDBNull = false
                ' RunNoPrefix allows exactly one character, because it is non-null with MaxLength
                ' 1 (an empty string is still accepted).
                Me.columnRunNoPrefix.MaxLength = 1
                Me.columnEInvClassification.AllowDBNull = false
                Me.columnEInvClassification.MaxLength = 5
            End Sub
            
            ''' <summary>
            ''' The new row is detached and does not count in Count until it is added; all six
            ''' columns must be filled before adding it, or AllowDBNull rejects the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOTransactionCalsavoListRow() As paaDORDAVIOTransactionCalsavoListRow
                Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoListRow)
            End Function
            
            ''' <summary>
            ''' Ensures the base table builds typed rows for NewRow and for loading, matching the
            ''' casts in Item and the event hooks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIOTransactionCalsavoListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOTransactionCalsavoListRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first, then the typed Changed event is raised only when a
            ''' handler is attached; the cast holds because NewRowFromBuilder creates every row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowChanged(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers see the row before the change is applied; an exception from a handler
            ''' leaves the calling operation unfinished.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowChanging(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already marked deleted here, so handlers can read only its original
            ''' version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowDeleted(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoListRowDeleting(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection directly, so it is not tracked as a pending
            ''' deletion for a later GetChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOTransactionCalsavoListRow(ByVal row As paaDORDAVIOTransactionCalsavoListRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
