' Defines typed DataTable classes nested in the DsProAgyBo DataSet: the row-event, removal and
' schema members of v_AgentOverrideHistoryDataTable, and all of v_AgentTrailerHstDataTable. The
' public constructor of v_AgentTrailerHstDataTable builds its five columns through InitClass. The
' deserialization constructor and Clone instead rebind the cached column fields by name through
' InitVars. Each row event from the base DataTable is re-raised as a typed event that carries the
' row already cast to the table's row class. GetTypedTableSchema describes each table to XML
' serialization and adds the DataSet's schema to the caller's schema set unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class v_AgentOverrideHistoryDataTable
            Inherits System.Data.TypedTableBase(Of v_AgentOverrideHistoryRow)
            
            ''' <summary>
            ''' Calls the base first so handlers on the untyped DataTable.RowChanged event run
            ''' before the typed event. The typed event gets e.Row cast to
            ''' v_AgentOverrideHistoryRow, so a row of another class would make the cast throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field is Nothing while no handler is attached, so this test
                ' skips building the event-args object when nobody listens.
                If (Not (Me.v_AgentOverrideHistoryRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_AgentOverrideHistoryRowChanged(Me, New v_AgentOverrideHistoryRowChangeEvent(CType(e.Row,v_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change to a row is committed, so a handler that throws here stops
            ''' the change. The base is called before the typed event is raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_AgentOverrideHistoryRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_AgentOverrideHistoryRowChanging(Me, New v_AgentOverrideHistoryRowChangeEvent(CType(e.Row,v_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted, re-raising the notification with the typed
            ''' row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_AgentOverrideHistoryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_AgentOverrideHistoryRowDeleted(Me, New v_AgentOverrideHistoryRowChangeEvent(CType(e.Row,v_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted. The base notification fires first, then the typed one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_AgentOverrideHistoryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_AgentOverrideHistoryRowDeleting(Me, New v_AgentOverrideHistoryRowChangeEvent(CType(e.Row,v_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no pending delete is left for a later database update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_AgentOverrideHistoryRow(ByVal row As v_AgentOverrideHistoryRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own. The type
            ''' has a sequence of any number of XML Schema elements followed by one required
            ''' diffgram element. It has fixed namespace and tableTypeName attributes. The DataSet's
            ''' full schema is also put into xs so the type can be resolved.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema section
                ' appear zero or more times.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, makes exactly one diffgram
                ' element required after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the serialized table to the DataSet's XML namespace, so a
                ' reader can match it back to this DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_AgentOverrideHistoryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be in the set. Before
                ' adding, each such schema is compared byte for byte with this one, so the same
                ' schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is serialized once into s1. Each candidate from the
                        ' set is then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from a longer
                            ' earlier candidate from joining the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter. For example, a
                            ' 2048-byte schema is never compared against a 2050-byte candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree. For example,
                                ' if they first differ at index 10 of 2048, s1.Position stops at
                                ' 11 and the candidate is not a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding dsSchema, and the Finally block still closes both
                                ' streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit: the early
                        ' Return, normal completion, or an exception from a schema write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace was absent or no candidate matched, so the DataSet's
                ' schema is registered before the type that depends on it is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class v_AgentTrailerHstDataTable
            Inherits System.Data.TypedTableBase(Of v_AgentTrailerHstRow)
            
            ''' <summary>
            ''' Each column is cached in a field so the typed accessors skip a lookup by name. The
            ''' fields are filled by InitClass for a new table, or by InitVars when the columns
            ''' already exist.
            ''' </summary>
            Private columnqAgentCode As System.Data.DataColumn
            
            Private columnEndDate As System.Data.DataColumn
            
            Private columnCurrency As System.Data.DataColumn
            
            Private columnTrailerComm As System.Data.DataColumn
            
            Private columnTrailerCommTax As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then builds the columns between BeginInit and EndInit so the
            ''' schema is applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "v_AgentTrailerHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table settings from an existing untyped table, which must belong to a DataSet
            ''' because table.DataSet is read. CaseSensitive, Locale and Namespace are copied only
            ''' where they differ from the DataSet's, so matching values stay inherited. No columns
            ''' are added here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their names. For example, a table on en-AU under a
                ' DataSet on en-US gets its own locale set.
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
            ''' The base constructor restores the columns from the serialized data. InitVars then
            ''' binds the cached fields to those columns by name, since InitClass is not run on this
            ''' path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As System.Data.DataColumn
                Get
                    ' Returns the cached field, which holds the column added by InitClass or the
                    ' one InitVars found by name.
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EndDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEndDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrailerCommColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrailerComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrailerCommTaxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrailerCommTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Row count of the table. Browsable(false) keeps it out of designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_AgentTrailerHstRow
                Get
                    ' Casts the untyped row at the index to the typed row. An index outside 0 to
                    ' Count-1 fails inside Rows before the cast.
                    Return CType(Me.Rows(index),v_AgentTrailerHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRowChanging, OnRowChanged, OnRowDeleting
            ''' and OnRowDeleted overrides further down.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentTrailerHstRowChanging As v_AgentTrailerHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentTrailerHstRowChanged As v_AgentTrailerHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentTrailerHstRowDeleting As v_AgentTrailerHstRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_AgentTrailerHstRowDeleted As v_AgentTrailerHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_AgentTrailerHstRow(ByVal row As v_AgentTrailerHstRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table, otherwise Rows.Add rejects it.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values and adds it. The array order must match the column order in
            ''' InitClass: qAgentCode, EndDate, Currency, TrailerComm, TrailerCommTax.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_AgentTrailerHstRow(ByVal qAgentCode As String, ByVal EndDate As Date, ByVal Currency As String, ByVal TrailerComm As Decimal, ByVal TrailerCommTax As Decimal) As v_AgentTrailerHstRow
                Dim rowv_AgentTrailerHstRow As v_AgentTrailerHstRow = CType(Me.NewRow,v_AgentTrailerHstRow)
                Dim columnValuesArray() As Object = New Object() {qAgentCode, EndDate, Currency, TrailerComm, TrailerCommTax}
                ' The values are assigned while the row is still detached. This lets the read-only
                ' columns receive their values, because ReadOnly blocks changes only after the row
                ' is in the table.
                rowv_AgentTrailerHstRow.ItemArray = columnValuesArray
                ' The column rules apply here and in the assignment above. A missing qAgentCode
                ' breaks AllowDBNull, and for example a 16-character agent code or a 4-letter
                ' currency exceeds the MaxLength limits.
                Me.Rows.Add(rowv_AgentTrailerHstRow)
                Return rowv_AgentTrailerHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance.
                ' InitVars then points the cached fields at the clone's own columns, not at this
                ' table's.
                Dim cln As v_AgentTrailerHstDataTable = CType(MyBase.Clone,v_AgentTrailerHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets base operations such as Clone produce this typed class instead of a plain
                ' DataTable.
                Return New v_AgentTrailerHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. A name that is absent leaves the matching field
                ' Nothing, and the typed accessors then return Nothing for it.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnEndDate = MyBase.Columns("EndDate")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnTrailerComm = MyBase.Columns("TrailerComm")
                Me.columnTrailerCommTax = MyBase.Columns("TrailerCommTax")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The five columns are added in the order that the values array in
                ' Addv_AgentTrailerHstRow relies on. All five map to XML elements.
                Me.columnqAgentCode = New System.Data.DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnEndDate = New System.Data.DataColumn("EndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndDate)
                Me.columnCurrency = New System.Data.DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnTrailerComm = New System.Data.DataColumn("TrailerComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerComm)
                Me.columnTrailerCommTax = New System.Data.DataColumn("TrailerCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerCommTax)
                ' Only qAgentCode is required and at most 15 characters long. The other four
                ' columns may be null, and Currency is limited to 3 characters.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                ' EndDate, Currency, TrailerComm and TrailerCommTax are read-only. They can be
                ' filled on a detached row or by loading, but cannot be edited once the row is in
                ' the table.
                Me.columnEndDate.ReadOnly = true
                Me.columnCurrency.ReadOnly = true
                Me.columnCurrency.MaxLength = 3
                Me.columnTrailerComm.ReadOnly = true
                Me.columnTrailerCommTax.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_AgentTrailerHstRow() As v_AgentTrailerHstRow
                ' Returns a detached typed row that takes no part in the table until it is passed
                ' to Addv_AgentTrailerHstRow.
                Return CType(Me.NewRow,v_AgentTrailerHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Makes NewRow create v_AgentTrailerHstRow instances, which the casts in Item,
                ' NewRow callers and the event overrides depend on.
                Return New v_AgentTrailerHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, which uses it when it needs the
                ' row type.
                Return GetType(v_AgentTrailerHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first, then the typed RowChanged event receives the row cast
                ' to v_AgentTrailerHstRow.
                MyBase.OnRowChanged(e)
                If (Not (Me.v_AgentTrailerHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_AgentTrailerHstRowChanged(Me, New v_AgentTrailerHstRowChangeEvent(CType(e.Row,v_AgentTrailerHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change commits, so an exception from a typed handler cancels
                ' the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.v_AgentTrailerHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_AgentTrailerHstRowChanging(Me, New v_AgentTrailerHstRowChangeEvent(CType(e.Row,v_AgentTrailerHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the row has been marked deleted, carrying the same action value as
                ' the base event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_AgentTrailerHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_AgentTrailerHstRowDeleted(Me, New v_AgentTrailerHstRowChangeEvent(CType(e.Row,v_AgentTrailerHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before deletion. The base notification goes out first, then the typed
                ' one.
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_AgentTrailerHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_AgentTrailerHstRowDeleting(Me, New v_AgentTrailerHstRowChangeEvent(CType(e.Row,v_AgentTrailerHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_AgentTrailerHstRow(ByVal row As v_AgentTrailerHstRow)
                ' Removes the row from the collection immediately, leaving no Deleted row behind
                ' for change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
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
                attribute2.FixedValue = "v_AgentTrailerHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The existing schemas for the DataSet's namespace are compared byte for byte, so
                ' an identical schema is not added to xs a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate so the length test and byte loop
                            ' see only that candidate's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A run that reaches the end of s1 is treated as identical, and
                                ' the type is returned without changing xs.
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
                ' Reached when no identical schema was found, so the DataSet's schema is added to
                ' the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
