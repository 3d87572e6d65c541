' Defines two strongly typed DataTable classes nested in the dsCALSAVOGeneral dataset: one holds
' price change limit rows keyed on LimitType and ABFCorpEvent, the other holds _CollateParam rows
' keyed on Task_ID and Report_ID. Column objects are built once in InitClass and cached in fields.
' InitVars rebinds those fields by column name after cloning or deserialization, so the typed
' column properties keep pointing at the live table's columns. Adding, finding and removing rows
' all go through the base Rows collection, and each overridden row-event hook runs the base
' handling before re-raising a typed event. GetTypedTableSchema supplies an XML schema for
' serialization and registers the dataset schema only when no identical copy is already in the
' schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOPriceChangeLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting once the base handling has run, carrying the row cast to
            ''' the typed row together with its DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowDeleting As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted with the same typed row and action, after the base table
            ''' has processed the deletion.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowDeleted As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add enforces the table's constraints. A second row with the same LimitType and
            ''' ABFCorpEvent pair raises a ConstraintException, and a Nothing in any required column
            ''' is rejected before the row joins the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOPriceChangeLimitCalsavoRow(ByVal row As aaDORDAVIOPriceChangeLimitCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row from this table so it has the typed row class and this schema, fills
            ''' every column at once, then adds it, so constraint checks run only at the Add step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOPriceChangeLimitCalsavoRow(ByVal LimitType As String, ByVal ABFCorpEvent As String, ByVal LimitPercentage As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOPriceChangeLimitCalsavoRow
                Dim rowaaDORDAVIOPriceChangeLimitCalsavoRow As aaDORDAVIOPriceChangeLimitCalsavoRow = CType(Me.NewRow,aaDORDAVIOPriceChangeLimitCalsavoRow)
                ' The array order must match the column order set in InitClass (LimitType,
                ' ABFCorpEvent, LimitPercentage, KeyInDate, KeyInBy). For example, ("A", "B", 2.5,
                ' today, "u1") lands positionally; swapping two arguments would put values in the
                ' wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {LimitType, ABFCorpEvent, LimitPercentage, KeyInDate, KeyInBy}
                rowaaDORDAVIOPriceChangeLimitCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOPriceChangeLimitCalsavoRow)
                Return rowaaDORDAVIOPriceChangeLimitCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches on the table's primary key, which InitClass sets to LimitType
            ''' then ABFCorpEvent, so the key values must be passed in that order. Nothing is
            ''' returned when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByLimitTypeABFCorpEvent(ByVal LimitType As String, ByVal ABFCorpEvent As String) As aaDORDAVIOPriceChangeLimitCalsavoRow
                Return CType(Me.Rows.Find(New Object() {LimitType, ABFCorpEvent}),aaDORDAVIOPriceChangeLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but no data into an instance obtained from
            ''' CreateInstance. InitVars then rebinds the cached column fields to the copy's own
            ''' Columns entries, so the typed column accessors refer to the copy and not to this
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOPriceChangeLimitCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOPriceChangeLimitCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create copies as this typed class rather than a plain DataTable,
            ''' which the CType in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOPriceChangeLimitCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name, so these names must stay identical to the ones used in
            ''' InitClass. The string indexer of a DataColumnCollection returns Nothing for an
            ''' unknown name, leaving that field empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnLimitType = MyBase.Columns("LimitType")
                Me.columnABFCorpEvent = MyBase.Columns("ABFCorpEvent")
                Me.columnLimitPercentage = MyBase.Columns("LimitPercentage")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the schema in column order, which Add...Row relies on for positional
            ''' ItemArray values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnLimitType = New DataColumn("LimitType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                Me.columnABFCorpEvent = New DataColumn("ABFCorpEvent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnABFCorpEvent)
                Me.columnLimitPercentage = New DataColumn("LimitPercentage", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitPercentage)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this unique constraint the table's primary key, which both
                ' rejects duplicate LimitType/ABFCorpEvent pairs and enables Rows.Find in
                ' FindByLimitTypeABFCorpEvent.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLimitType, Me.columnABFCorpEvent}, true))
                ' All five columns are required. The string columns also carry MaxLength limits of
                ' 10, 5 and 20 characters, and a longer value is rejected when it is assigned.
                Me.columnLimitType.AllowDBNull = false
                Me.columnLimitType.MaxLength = 10
                Me.columnABFCorpEvent.AllowDBNull = false
                Me.columnABFCorpEvent.MaxLength = 5
                Me.columnLimitPercentage.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries this table's schema but is not yet in Rows. The
            ''' caller must fill every required column and then pass the row to
            ''' AddaaDORDAVIOPriceChangeLimitCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOPriceChangeLimitCalsavoRow() As aaDORDAVIOPriceChangeLimitCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOPriceChangeLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The table calls this hook each time it creates a row, whether through NewRow or
            ''' while loading, so every row it holds is the typed row class and the CType casts in
            ''' this class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIOPriceChangeLimitCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOPriceChangeLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first, so handlers on the untyped RowChanged event fire before
            ''' the typed ones. The hidden backing field that VB creates for the event is tested so
            ''' the event argument object is only built when someone has subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOPriceChangeLimitCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowChanged(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same ordering as OnRowChanged, but this hook fires before the change is committed,
            ''' so typed subscribers see the row while the change is still pending.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOPriceChangeLimitCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowChanging(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row is marked deleted, so the typed handlers receive a row whose
            ''' current values can no longer be read directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOPriceChangeLimitCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowDeleted(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values can still be read by typed handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOPriceChangeLimitCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPriceChangeLimitCalsavoRowDeleting(Me, New aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPriceChangeLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so the removal is not kept as a pending deletion in the table's change
            ''' tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOPriceChangeLimitCalsavoRow(ByVal row As aaDORDAVIOPriceChangeLimitCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The serializer calls this provider to get the XML type of this table. It builds a
            ''' sequence of any number of elements from the XML Schema namespace followed by one
            ''' diffgram element, plus fixed namespace and tableTypeName attributes that identify
            ''' the dataset and the table class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its full
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOPriceChangeLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema describes the whole dataset, not only this table.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' serialized and compared with this dataset's schema, and a match returns without
                ' adding a duplicate. Otherwise control falls through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate schema
                            ' while s1 keeps the dataset schema written once.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan for candidates that
                            ' cannot be equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while the bytes agree. When s1's
                                ' position reaches its length the schemas count as the same. For
                                ' example, with 3-byte streams that differ at the first byte, s1
                                ' stops at position 1, which is not 3, so the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path: an early Return on a match,
                        ' a normal end of the loop, or an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no candidate matched, so
                ' the dataset schema is registered exactly once along these paths.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _CollateParamDataTable
            Inherits TypedTableBase(Of _CollateParamRow)
            
            ''' <summary>
            ''' Names the table, then builds its columns inside BeginInit and EndInit so that the
            ''' initialization is completed as one step once EndInit is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_CollateParam"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an untyped table, not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' dataset's values, so otherwise they keep following the dataset. The source table
            ''' must belong to a DataSet, because its DataSet properties are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString culture names rather than by
                ' reference.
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
            ''' Deserialization path: the base constructor restores the columns from the serialized
            ''' data, and InitVars then binds the cached column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These column accessors return the cached fields, so they are only valid after
            ''' InitClass or InitVars has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Task_IDColumn() As DataColumn
                Get
                    Return Me.columnTask_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Report_IDColumn() As DataColumn
                Get
                    Return Me.columnReport_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParameterColumn() As DataColumn
                Get
                    Return Me.columnParameter
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SequenceColumn() As DataColumn
                Get
                    Return Me.columnSequence
                End Get
            End Property
            
            ''' <summary>
            ''' A typed shortcut for Rows.Count. Browsable(False) keeps it out of designer property
            ''' lists.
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
            ''' The cast is safe because NewRowFromBuilder makes every row the typed class. An index
            ''' outside 0 to Count-1 throws from the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _CollateParamRow
                Get
                    Return CType(Me.Rows(index),_CollateParamRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events mirror the untyped DataTable row events and pass each row
            ''' as a _CollateParamRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowChanging As _CollateParamRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowChanged As _CollateParamRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowDeleting As _CollateParamRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _CollateParamRowDeleted As _CollateParamRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing typed row created by this table. Rows.Add applies the table's
            ''' constraints and throws instead of adding a row that breaks them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_CollateParamRow(ByVal row As _CollateParamRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned positionally in the order Task_ID, Report_ID, Parameter,
            ''' Sequence. For example, (7, "R1", "p", 1) becomes one new row that is already in Rows
            ''' when it is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_CollateParamRow(ByVal Task_ID As Integer, ByVal Report_ID As String, ByVal Parameter As String, ByVal Sequence As Integer) As _CollateParamRow
                Dim impl_CollateParamRow As _CollateParamRow = CType(Me.NewRow,_CollateParamRow)
                Dim columnValuesArray() As Object = New Object() {Task_ID, Report_ID, Parameter, Sequence}
                impl_CollateParamRow.ItemArray = columnValuesArray
                Me.Rows.Add(impl_CollateParamRow)
                Return impl_CollateParamRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs the table's primary key to be Task_ID then Report_ID in this order.
            ''' It returns Nothing when no row has that pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTask_IDReport_ID(ByVal Task_ID As Integer, ByVal Report_ID As String) As _CollateParamRow
                Return CType(Me.Rows.Find(New Object() {Task_ID, Report_ID}),_CollateParamRow)
            End Function
            
            ''' <summary>
            ''' As in the other table, the clone gets the schema but no rows, and InitVars rebinds
            ''' its column fields to its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _CollateParamDataTable = CType(MyBase.Clone,_CollateParamDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives base cloning a _CollateParamDataTable instance so the cast in Clone succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _CollateParamDataTable()
            End Function
            
            ''' <summary>
            ''' Name lookups must match the column names exactly. An unknown name leaves the
            ''' corresponding field as Nothing, and the matching Column property would then return
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTask_ID = MyBase.Columns("Task_ID")
                Me.columnReport_ID = MyBase.Columns("Report_ID")
                Me.columnParameter = MyBase.Columns("Parameter")
                Me.columnSequence = MyBase.Columns("Sequence")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
