' Strongly typed DataTable classes nested in the DsProGenBo dataset, each describing one result
' table with named columns, typed row access and typed row events. Each table's
' GetTypedTableSchema builds an XML complex type that defers to the dataset's own schema. It adds
' that dataset schema to the caller's schema set unless an existing entry for the same target
' namespace writes out to the same bytes. The manual journal table creates three columns in
' InitClass and caches them in fields, which InitVars rebinds by name after cloning or
' deserialization. It also wraps the base row events so handlers receive its own row type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
            
            ''' <summary>
            ''' Serves as the XML schema provider named by XmlSchemaProviderAttribute. It returns a
            ''' complex type that wraps the dataset schema plus a diffgram, and adds DsProGenBo's
            ''' schema to xs only when no schema already held for that target namespace writes out
            ''' to the same bytes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is made only to read its Namespace and its serializable schema;
                ' no data is loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' so an inline schema may appear; Lax processing validates them only where a
                ' matching declaration is available.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format DataSet uses to carry row data with its change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue means a document giving any other namespace for this attribute fails
                ' validation against the type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed type name lets a reader tie the XML back to this specific table class.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectActiveFundListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the schema of the whole dataset, not just this
                ' table, so one entry in xs describes every table in it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the same target namespace, each one is
                ' compared with dsSchema by its serialized bytes; a match returns the type without
                ' adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1, which then serves as the reference for
                        ' every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so bytes from the previous
                            ' schema never remain past the new length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule a candidate out without reading any bytes; for
                            ' example 1200 bytes against 1180 moves straight on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together by one byte per test. With two
                                ' 1200-byte schemas that first differ at byte index 37, the loop
                                ' stops with s1.Position at 38, so the test below fails and the
                                ' next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned with xs left unchanged.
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
                ' Reached when the namespace was absent from xs or no existing schema matched, so
                ' this is the only place dsSchema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class pLorvoVexManualJournalTrnSelectExpImpDataTable
            Inherits TypedTableBase(Of pLorvoVexManualJournalTrnSelectExpImpRow)
            
            ''' <summary>
            ''' Cached column references set by InitClass or InitVars; the typed column properties
            ''' return these instead of looking columns up by name on each call.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnmnMJExp As DataColumn
            
            Private columnmnImputed As DataColumn
            
            ''' <summary>
            ''' Builds an empty table named pLorvoVexManualJournalTrnSelectExpImp with its three
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexManualJournalTrnSelectExpImp"
                ' InitClass runs between BeginInit and EndInit so column setup happens in the
                ' table's initialization mode and is completed by EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from table, which must belong to a DataSet because its
            ''' DataSet's values are read. CaseSensitive, Locale and Namespace are set only when the
            ''' source table overrides its dataset's value; otherwise this table keeps its defaults.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects for the same
                ' culture count as equal.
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
            ''' Deserialization constructor: the base restores the table and its columns from info,
            ''' then InitVars binds the cached fields to those columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnMJExpColumn() As DataColumn
                Get
                    Return Me.columnmnMJExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnImputedColumn() As DataColumn
                Get
                    Return Me.columnmnImputed
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers by Browsable(false). It returns the live size of Rows,
            ''' which still counts rows marked deleted until changes are accepted.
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
            ''' Default indexer, so table(i) returns the typed row at position i. An index outside 0
            ''' to Count - 1 throws from the Rows collection, and the cast holds because
            ''' NewRowFromBuilder creates every row as the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexManualJournalTrnSelectExpImpRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexManualJournalTrnSelectExpImpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events. The overrides below raise them after
            ''' the base event, and only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanging As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanged As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleting As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleted As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already created for this table, normally from
            ''' NewpLorvoVexManualJournalTrnSelectExpImpRow; the base collection rejects a row that
            ''' already belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, returning it so the caller can keep a
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal qFundCode As String, ByVal mnMJExp As Decimal, ByVal mnImputed As Decimal) As pLorvoVexManualJournalTrnSelectExpImpRow
                Dim rowpLorvoVexManualJournalTrnSelectExpImpRow As pLorvoVexManualJournalTrnSelectExpImpRow = CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
                ' Values are matched to columns by position in InitClass order. For example
                ' ("F001", 10.5D, 2D) puts F001 in qFundCode, 10.5 in mnMJExp and 2 in mnImputed.
                Dim columnValuesArray() As Object = New Object() {qFundCode, mnMJExp, mnImputed}
                ' qFundCode disallows nulls and allows at most 15 characters, so a Nothing code or
                ' a longer one fails while the row is filled or added.
                rowpLorvoVexManualJournalTrnSelectExpImpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexManualJournalTrnSelectExpImpRow)
                Return rowpLorvoVexManualJournalTrnSelectExpImpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then rebinds the copy's cached column fields by name to the columns the
                ' copy holds, so its accessors never point at the source table's columns.
                Dim cln As pLorvoVexManualJournalTrnSelectExpImpDataTable = CType(MyBase.Clone,pLorvoVexManualJournalTrnSelectExpImpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class whenever it needs a new, empty table of this exact type, as
            ''' Clone does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexManualJournalTrnSelectExpImpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name; an absent name leaves its field Nothing rather than
            ''' throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnmnMJExp = MyBase.Columns("mnMJExp")
                Me.columnmnImputed = MyBase.Columns("mnImputed")
            End Sub
            
            ''' <summary>
            ''' Creates the three columns in a fixed order, which the positional values in
            ''' AddpLorvoVexManualJournalTrnSelectExpImpRow depend on, then applies their
            ''' constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnmnMJExp = New DataColumn("mnMJExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnMJExp)
                Me.columnmnImputed = New DataColumn("mnImputed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnImputed)
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' Both amount columns are read-only, so once a row has been added to the table
                ' their values cannot be changed through it.
                Me.columnmnMJExp.ReadOnly = true
                Me.columnmnImputed.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row carrying this table's columns; it joins the table only
            ''' when passed to an Add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexManualJournalTrnSelectExpImpRow() As pLorvoVexManualJournalTrnSelectExpImpRow
                Return CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow produce the typed row class, which is what lets the casts in Item, the
            ''' Add overload and the event overrides succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexManualJournalTrnSelectExpImpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexManualJournalTrnSelectExpImpRow)
            End Function
            
            ''' <summary>
            ''' The base OnRowChanged runs first, so untyped RowChanged handlers fire before the
            ''' typed event, which wraps the same row as its typed class together with the same
            ''' action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The implicit event field stays Nothing while no handler is attached, so this
                ' check skips building the event arguments.
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanged(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the notification raised before a change is
            ''' applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanging(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for completed deletions. The row passed on is in the deleted state, so
            ''' reading its current values inside a handler throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleted(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notification raised before a row is deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleting(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it deleted, so no
            ''' deleted version remains for a later update to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema provider logic as the first table's GetTypedTableSchema, with this
            ''' table's name as the fixed tableTypeName. Calling it after the other table's provider
            ''' leaves xs unchanged when the stored dataset schema writes out to the same bytes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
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
                attribute2.FixedValue = "pLorvoVexManualJournalTrnSelectExpImpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below prevents a second copy of the dataset schema when
                ' several table types are described against one schema set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adding here happens only after every candidate for the namespace has been
                ' checked and none matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetLimitPercentageDataTable
            Inherits TypedTableBase(Of pGetLimitPercentageRow)
            
            ''' <summary>
            ''' Builds an empty table named pGetLimitPercentage, running InitClass inside the
            ''' BeginInit and EndInit initialization bracket.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetLimitPercentage"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the same table-level settings as the other table's copy constructor, under
            ''' the same requirement that table belongs to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' As above, locales are compared by name, so only a different culture is copied
                ' across.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
