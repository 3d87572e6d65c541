' Defines row handling, event forwarding and schema publishing for two typed tables nested in the
' dsCALSAVOSystem DataSet, the second being a six-column string table keyed by qTrnCode. A new
' table gets its columns and constraints from InitClass, which the public constructor runs between
' BeginInit and EndInit. Clone and the deserialization constructor instead call InitVars to rebind
' the cached column fields by name. NewRowFromBuilder makes every row the typed row class, so the
' CType casts in the indexer, the Add and Find helpers and the event overrides hold.
' GetTypedTableSchema describes a table to XML serialization and registers the dataset schema in
' the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOInvestmentTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOInvestmentTypeCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Building the typed row here makes NewRow return an aaDORDAVIOInvestmentTypeCalsavoRow. The
            ' casts in the event overrides rely on that.
            Return New aaDORDAVIOInvestmentTypeCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports to the DataTable base the same typed row class that NewRowFromBuilder builds, so
        ''' the two agree on row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the untyped RowChanged event run before
            ' the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The backing event field stays Nothing until a handler subscribes, so no typed event
            ' arguments are built when nobody listens.
            If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail for rows of this table, because every row comes from
                ' NewRowFromBuilder.
                RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowChanged(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The Changing event fires before the change is committed; the base call runs first,
            ' so its handlers see the row ahead of typed subscribers.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowChanging(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The Deleted event is wrapped the same way as RowChanged: the base runs first, and
            ' the typed event is raised only with a subscriber.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowDeleted(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The Deleting event fires while the row can still be read, before it is marked
            ' deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOInvestmentTypeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOInvestmentTypeCalsavoRowDeleting(Me, New aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOInvestmentTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
            ' Rows.Remove takes the row out of the collection entirely rather than leaving it in
            ' the Deleted state, so there is no pending deletion left to send back to a database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is built only to read its Namespace and its
            ' serializable schema.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MinOccurs of 0 and a MaxOccurs of Decimal.MaxValue let any number of XSD-namespace
            ' elements appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A MinOccurs of 1, with MaxOccurs left at its default of 1, requires exactly one
            ' diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes tie the type to this dataset's namespace and to this table
            ' class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOInvestmentTypeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds a schema for the same target namespace is a byte
            ' comparison needed; otherwise the schema is added at once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and reused for every candidate
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so bytes from an earlier schema
                        ' cannot remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading
                        ' bytes. For example, a candidate of 880 bytes against a dataset schema of
                        ' 900 bytes is passed over at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time in step, and the loop stops
                            ' at the first unequal pair or when s1 is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already in the set, so the method returns
                                ' without adding a duplicate.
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
            ' This line is reached when the namespace is absent from xs or no candidate matched,
            ' and in both cases the dataset schema joins the set.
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
        ''' Each column field is set by InitClass for a new table and by InitVars after cloning or
        ''' deserialization; the Column properties below return these fields.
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
            ' BeginInit and EndInit are the ISupportInitialize pair on DataTable, and they bracket
            ' the column and constraint setup done in InitClass.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' This constructor copies settings from an untyped table but adds no columns, and it
            ' leaves the column fields unset.
            Me.TableName = table.TableName
            ' The argument must belong to a DataSet, because table.DataSet is read without a
            ' check. A setting is copied only when it differs from the dataset's, so matching
            ' values stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, not by object identity.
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
            ' The base constructor restores columns from the serialized data, and InitVars then
            ' binds the fields to them by name.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count comes straight from Rows.Count, so it includes rows marked Deleted
                ' that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOTransactionCalsavoListRow
            Get
                ' An out-of-range index throws from the Rows collection, and the cast holds
                ' because every row is built by NewRowFromBuilder.
                Return CType(Me.Rows(index),paaDORDAVIOTransactionCalsavoListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events are raised only by the OnRow overrides below, each after its base event
        ''' has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOTransactionCalsavoListRowChanging As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOTransactionCalsavoListRowChanged As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOTransactionCalsavoListRowDeleting As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOTransactionCalsavoListRowDeleted As paaDORDAVIOTransactionCalsavoListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoListRow(ByVal row As paaDORDAVIOTransactionCalsavoListRow)
            ' The row must come from this table's NewRow and must not already be attached;
            ' otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOTransactionCalsavoListRow(ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal EPFTrnCode As String, ByVal EPFTrnCodeRev As String, ByVal RunNoPrefix As String, ByVal EInvClassification As String) As paaDORDAVIOTransactionCalsavoListRow
            Dim rowpaaDORDAVIOTransactionCalsavoListRow As paaDORDAVIOTransactionCalsavoListRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoListRow)
            ' The array order must match the column order set in InitClass: qTrnCode, TrnDesc,
            ' EPFTrnCode, EPFTrnCodeRev, RunNoPrefix, EInvClassification. For example, a qTrnCode
            ' of "AB" fits MaxLength 2, but "ABC" exceeds it and the row is rejected.
            Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc, EPFTrnCode, EPFTrnCodeRev, RunNoPrefix, EInvClassification}
            rowpaaDORDAVIOTransactionCalsavoListRow.ItemArray = columnValuesArray
            ' A second row with a qTrnCode already in the table breaks Constraint1 and throws, so
            ' the row is never added.
            Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoListRow)
            Return rowpaaDORDAVIOTransactionCalsavoListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoListRow
            ' Find searches by the primary key set in InitClass and returns Nothing when no row
            ' has that qTrnCode. Whether the match is case-sensitive follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance, so the
            ' cast to this typed class holds.
            Dim cln As paaDORDAVIOTransactionCalsavoListDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoListDataTable)
            ' InitVars rebinds the column fields by name to the columns the clone now holds, so
            ' its accessors do not point at this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy in the base class call CreateInstance, so their results are this
            ' typed class and not a plain DataTable.
            Return New paaDORDAVIOTransactionCalsavoListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The string indexer on DataColumnCollection returns Nothing for an absent name, so a
            ' schema without one of these columns leaves that field Nothing rather than throwing.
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
            ' The order of the Columns.Add calls sets each column's ordinal, and the ItemArray in
            ' AddpaaDORDAVIOTransactionCalsavoListRow depends on that order.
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
            ' Passing true marks Constraint1 as the primary key, which is what FindByqTrnCode
            ' searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
            ' All six columns disallow DBNull, so a row is accepted only when each column holds a
            ' value.
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.Unique = true
            ' String lengths are capped at 2 for qTrnCode, 30 for TrnDesc, 5 for both EPF codes, 1
            ' for RunNoPrefix and 5 for EInvClassification, and a longer value is rejected when it
            ' is assigned.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
            Me.columnEPFTrnCode.AllowDBNull = false
            Me.columnEPFTrnCode.MaxLength = 5
            Me.columnEPFTrnCodeRev.AllowDBNull = false
            Me.columnEPFTrnCodeRev.MaxLength = 5
            Me.columnRunNoPrefix.AllowDBNull = false
            Me.columnRunNoPrefix.MaxLength = 1
            Me.columnEInvClassification.AllowDBNull = false
            Me.columnEInvClassification.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOTransactionCalsavoListRow() As paaDORDAVIOTransactionCalsavoListRow
            ' The returned row is detached and takes the table schema, and it joins the table only
            ' when passed to AddpaaDORDAVIOTransactionCalsavoListRow.
            Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Building the typed row here makes NewRow return a paaDORDAVIOTransactionCalsavoListRow. The
            ' CType casts in this class rely on that.
            Return New paaDORDAVIOTransactionCalsavoListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Matches the row class built by NewRowFromBuilder, so the base class and the typed
            ' casts agree.
            Return GetType(paaDORDAVIOTransactionCalsavoListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Untyped RowChanged handlers run before the typed event is raised.
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoListRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoListRowChanged(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This runs before the change is committed, with the base handlers ahead of typed
            ' subscribers.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoListRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoListRowChanging(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleted event follows the base event and is raised only when a handler is
            ' attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoListRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoListRowDeleted(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This runs before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoListRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoListRowDeleting(Me, New paaDORDAVIOTransactionCalsavoListRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOTransactionCalsavoListRow(ByVal row As paaDORDAVIOTransactionCalsavoListRow)
            ' The row leaves the collection entirely and is not kept in the Deleted state, so no
            ' pending deletion remains for an update.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
