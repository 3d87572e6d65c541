' Typed ADO.NET tables nested in the DsProGenBo DataSet, each a TypedTableBase over its own row
' type. The XmlSerializer learns each table's XML shape by calling the static method that
' XmlSchemaProviderAttribute names, GetTypedTableSchema. That method describes the table as an
' open sequence plus a diffgram element, and puts the owning DataSet's schema into the caller's
' XmlSchemaSet unless a matching one is already there. Each table keeps a private field per
' DataColumn. InitClass fills these fields when it creates the columns during construction, and
' InitVars rebinds them by name after deserialization or cloning. The typed accessors, finders and
' events all read through those fields.
Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_ClientViewTransDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewTransRow)
            
            ''' <summary>
            ''' Returns the complex type the XmlSerializer uses for an sp_ClientViewTrans table: any
            ''' number of elements from the XSD namespace followed by one diffgram element, plus two
            ''' fixed attributes naming the DataSet namespace and the table type. As a side effect,
            ''' it adds the DataSet's serializable schema to xs, unless a schema with the same
            ''' target namespace that compares equal byte for byte is already in the set. The same
            ''' type object is returned on both paths.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema; no rows are involved.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the element unbounded, so the
                ' XSD section may be absent or repeated.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 mean exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet's namespace ties the serialized table to its
                ' owning DataSet schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_ClientViewTransDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The duplicate check runs only when the set already holds at least one schema
                ' under the DataSet's target namespace; otherwise control falls straight through
                ' to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is then
                        ' written into s2, which SetLength(0) empties first, so s2 holds only the
                        ' current candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first so candidates of a different size are
                            ' skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound, then read one byte each per step. The
                                ' scan stops when s1's position reaches its length or a pair of
                                ' bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1 at its end counts as a match. The method returns
                                ' without adding the schema again, which keeps duplicate schemas
                                ' out of xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema is registered for the namespace or no candidate matched,
                ' so the DataSet schema is added before returning the type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaServiceViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaServiceViewRow)
            
            ''' <summary>
            ''' Cached DataColumn references for the table's seven columns. InitClass sets them when
            ''' it creates the columns, InitVars reassigns them by name, and the *Column properties
            ''' return them.
            ''' </summary>
            Private columnServiceID As Global.System.Data.DataColumn
            
            Private columnServiceDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnCaller As Global.System.Data.DataColumn
            
            Private columnType As Global.System.Data.DataColumn
            
            Private columnActionRequired As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named aaServiceView. InitClass creates the columns and the key
            ''' constraint between BeginInit and EndInit, so the schema is completed as one
            ''' initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaServiceView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table that carries over another table's settings but none of its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's DataSet, so values the source inherited from its DataSet stay inherited
            ''' here. The source's DataSet is dereferenced, so the source table must belong to a
            ''' DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by reference.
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
            ''' Deserialization constructor: the base constructor restores the columns from info,
            ''' and InitVars then rebinds the cached fields by name, because InitClass is not run on
            ''' this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field without a lookup. If InitVars found no
            ''' column of that name, the field and the property are Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceDate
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
            Public ReadOnly Property CallerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCaller
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActionRequiredColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActionRequired
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the size of the Rows collection, deleted-but-unaccepted rows included. It
            ''' is hidden from property browsers.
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
            ''' The indexer casts the row at the given index to aaServiceViewRow. An index outside 0
            ''' to Count - 1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaServiceViewRow
                Get
                    Return CType(Me.Rows(index),aaServiceViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. The On* overrides below raise them
            ''' after the base handler has run, wrapping the row as aaServiceViewRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowChanging As aaServiceViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowChanged As aaServiceViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowDeleting As aaServiceViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowDeleted As aaServiceViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing row, which should have come from NewaaServiceViewRow on this table.
            ''' Adding it checks the constraints set up in InitClass, such as the unique ServiceID
            ''' and the non-null columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaServiceViewRow(ByVal row As aaServiceViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, and returns it. The value order must
            ''' follow the column order in InitClass. The ServiceID slot is Nothing, so the value
            ''' the auto-increment column gave the new row is kept. In a fresh table the first row
            ''' added this way gets ServiceID -1 and the second gets -2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaServiceViewRow(ByVal ServiceDate As Date, ByVal qFundCode As String, ByVal Caller As String, ByVal Type As String, ByVal ActionRequired As Boolean, ByVal Remarks As String) As aaServiceViewRow
                Dim rowaaServiceViewRow As aaServiceViewRow = CType(Me.NewRow,aaServiceViewRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, ServiceDate, qFundCode, Caller, Type, ActionRequired, Remarks}
                rowaaServiceViewRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaServiceViewRow)
                Return rowaaServiceViewRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the table's primary key. The constraint created in
            ''' InitClass with the primary-key flag set makes ServiceID that key. Returns Nothing
            ''' when no row has that ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByServiceID(ByVal ServiceID As Integer) As aaServiceViewRow
                Return CType(Me.Rows.Find(New Object() {ServiceID}),aaServiceViewRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema onto it.
            ''' InitVars then rebinds the clone's cached fields by name to the clone's own columns,
            ''' so its properties do not point back into this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaServiceViewDataTable = CType(MyBase.Clone,aaServiceViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base class a new instance of this typed table, not a plain DataTable, when
            ''' it needs a copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaServiceViewDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by name. The names here must stay identical to
            ''' those in InitClass, or the matching property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnServiceID = MyBase.Columns("ServiceID")
                Me.columnServiceDate = MyBase.Columns("ServiceDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCaller = MyBase.Columns("Caller")
                Me.columnType = MyBase.Columns("Type")
                Me.columnActionRequired = MyBase.Columns("ActionRequired")
                Me.columnRemarks = MyBase.Columns("Remarks")
            End Sub
            
            ''' <summary>
            ''' Defines the schema in a fixed column order: ServiceID, ServiceDate, qFundCode,
            ''' Caller, Type, ActionRequired, Remarks. This order is the one AddaaServiceViewRow's
            ''' value array relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnServiceID = New Global.System.Data.DataColumn("ServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceID)
                Me.columnServiceDate = New Global.System.Data.DataColumn("ServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCaller = New Global.System.Data.DataColumn("Caller", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCaller)
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnActionRequired = New Global.System.Data.DataColumn("ActionRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionRequired)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' The final True marks the constraint as the primary key, which lets Rows.Find in
                ' FindByServiceID work on ServiceID.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnServiceID}, true))
                ' ServiceID counts down from -1 in steps of -1 (-1, -2, -3 and so on). Locally
                ' created rows therefore get negative keys, and ReadOnly blocks later edits once a
                ' row is added.
                Me.columnServiceID.AutoIncrement = true
                Me.columnServiceID.AutoIncrementSeed = -1
                Me.columnServiceID.AutoIncrementStep = -1
                Me.columnServiceID.AllowDBNull = false
                Me.columnServiceID.ReadOnly = true
                Me.columnServiceID.Unique = true
                ' Every column except Remarks rejects DBNull, so rows added without those values
                ' fail the constraint check.
                Me.columnServiceDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength caps string length: qFundCode at 15, Caller at 50 and Type at 20
                ' characters. For example, setting a 16-character fund code throws.
                Me.columnqFundCode.MaxLength = 15
                Me.columnCaller.AllowDBNull = false
                Me.columnCaller.MaxLength = 50
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 20
                Me.columnActionRequired.AllowDBNull = false
                ' Remarks is capped at Integer.MaxValue characters, which in practice leaves its
                ' length unbounded. It is also the only column that allows DBNull.
                Me.columnRemarks.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema and defaults, including its
            ''' auto-increment ServiceID. It belongs to the table only after AddaaServiceViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaServiceViewRow() As aaServiceViewRow
                Return CType(Me.NewRow,aaServiceViewRow)
            End Function
            
            ''' <summary>
            ''' Overriding the row factory makes every NewRow call produce an aaServiceViewRow,
            ''' which is what the casts in Item, AddaaServiceViewRow and FindByServiceID depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaServiceViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so row arrays it creates use that
            ''' type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaServiceViewRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first. The typed event is raised only when it has subscribers,
            ''' with the row cast to aaServiceViewRow and the original action passed through.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaServiceViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowChanged(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged for the changing notification. It fires before the
            ''' change is applied, so a handler that throws can stop it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaServiceViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowChanging(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notification raised after a row has been deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaServiceViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowDeleted(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notification raised before a row is deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaServiceViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowDeleting(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of marking it Deleted. It
            ''' leaves no pending delete for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaServiceViewRow(ByVal row As aaServiceViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by this class's XmlSchemaProviderAttribute. It follows the
            ''' same steps as the sp_ClientViewTrans version: an open XSD sequence, one diffgram
            ''' element, and the DataSet schema added to xs unless an equal one is found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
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
                ' This fixed value must equal this class's name so the serialized type identifies
                ' aaServiceViewDataTable.
                attribute2.FixedValue = "aaServiceViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte-for-byte check below keeps repeated calls for several tables of the
                ' same DataSet from adding its schema more than once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full scan to the end of the DataSet schema bytes counts as a
                                ' match, so the existing schema is reused.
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
                ' No equal schema was found under the target namespace, so this DataSet's schema
                ' is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AccountViewListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccountViewListingRow)
            
            ''' <summary>
            ''' One cached DataColumn field per column of the sp_AccountViewListing table: eighteen
            ''' in all, from qFundCode through AccountCAT.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnAgentCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnits As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnValue As Global.System.Data.DataColumn
            
            Private columnCloseDate As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnPrincipal As Global.System.Data.DataColumn
            
            Private columnPrincipalType As Global.System.Data.DataColumn
            
            Private columnFirstname As Global.System.Data.DataColumn
            
            Private columnSurname As Global.System.Data.DataColumn
            
            Private columnOthername As Global.System.Data.DataColumn
            
            Private columnTel As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnMailingAddress As Global.System.Data.DataColumn
            
            Private columnOriCode As Global.System.Data.DataColumn
            
            Private columnAccountCAT As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty sp_AccountViewListing table. Its columns are created by InitClass
            ''' inside the BeginInit/EndInit pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_AccountViewListing"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name, prefix and minimum capacity from another table. CaseSensitive, Locale
            ''' and Namespace are copied only where they differ from that table's DataSet, and no
            ''' columns or rows are copied. The source must belong to a DataSet, since its DataSet
            ''' is dereferenced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale names are compared as strings, so two cultures with the same name count
                ' as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
