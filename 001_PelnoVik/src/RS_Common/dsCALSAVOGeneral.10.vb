' Defines two strongly typed DataTables nested in the dsCALSAVOGeneral dataset. The first,
' FoDORDAVIOQuotationTrnDataTable, holds eight required columns with qQuotationID as primary key,
' and offers typed add, find and remove helpers. Its OnRow* overrides pass the base row
' notifications on as typed events. Every column accessor reads a field bound by InitClass on
' construction or by InitVars after cloning or deserialization, so that binding must run before
' the accessors are used. GetTypedTableSchema gives XML serialization a schema type and registers
' the dataset schema in the caller's set only if an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_Common
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOQuotationTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging only when a handler is attached, before the change is
            ''' committed; the Deleting event likewise fires before the deletion, while Changed and
            ''' Deleted fire after.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowChanging As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowChanged As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowDeleting As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowDeleted As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars, so this is Nothing if
                    ' neither has run on this instance.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted, because DataRowCollection keeps those until AcceptChanges.
                    ' Browsable(false) hides it from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOQuotationTrnRow
                Get
                    ' An index outside 0 to Count-1 throws IndexOutOfRangeException from the row
                    ' collection. No null is returned.
                    Return CType(Me.Rows(index),FoDORDAVIOQuotationTrnRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' The row must be a detached row created by this table's NewRow or
                ' NewFoDORDAVIOQuotationTrnRow, because adding a row that belongs to another table
                ' throws ArgumentException. Constraints are checked here, so a repeated
                ' qQuotationID throws ConstraintException and an unset field throws
                ' NoNullAllowedException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOQuotationTrnRow(ByVal qQuotationID As String, ByVal QuotationDate As Date, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Price As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOQuotationTrnRow
                Dim rowFoDORDAVIOQuotationTrnRow As FoDORDAVIOQuotationTrnRow = CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
                ' Array positions must follow the column order set in InitClass: ID, quotation
                ' date, stock code, product type, CP code, price, key-in date, key-in by. Values
                ' are converted to each column's type, so a string that does not parse as a Date
                ' in the second slot throws. A product type such as "ABCD" fails the 3-character
                ' MaxLength.
                Dim columnValuesArray() As Object = New Object() {qQuotationID, QuotationDate, qStockCode, qProductType, qCPCode, Price, KeyInDate, KeyInBy}
                rowFoDORDAVIOQuotationTrnRow.ItemArray = columnValuesArray
                ' The row is added only after ItemArray is filled, so the null and unique checks
                ' run once on complete values rather than on a half-filled row.
                Me.Rows.Add(rowFoDORDAVIOQuotationTrnRow)
                Return rowFoDORDAVIOQuotationTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqQuotationID(ByVal qQuotationID As String) As FoDORDAVIOQuotationTrnRow
                ' Rows.Find searches the primary key that the UniqueConstraint in InitClass
                ' declares. It returns Nothing when no row matches. It follows the table's
                ' CaseSensitive setting, so "Q1" and "q1" match each other when that setting is
                ' False.
                Return CType(Me.Rows.Find(New Object() {qQuotationID}),FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance from CreateInstance, but it
                ' does not set this class's column fields on the copy.
                Dim cln As FoDORDAVIOQuotationTrnDataTable = CType(MyBase.Clone,FoDORDAVIOQuotationTrnDataTable)
                ' Without this the clone's column accessors would return Nothing, even though its
                ' Columns collection holds every column.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this to create the empty table, so copies keep the
                ' FoDORDAVIOQuotationTrnDataTable type.
                Return New FoDORDAVIOQuotationTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds the fields to columns already present in the collection, looked up by
                ' name, so each name must match the one used in InitClass. A name that is not
                ' found leaves its field as Nothing.
                Me.columnqQuotationID = MyBase.Columns("qQuotationID")
                Me.columnQuotationDate = MyBase.Columns("QuotationDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, which the
                ' eight-argument AddFoDORDAVIOQuotationTrnRow depends on.
                Me.columnqQuotationID = New Global.System.Data.DataColumn("qQuotationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqQuotationID)
                Me.columnQuotationDate = New Global.System.Data.DataColumn("QuotationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuotationDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key. Without a primary
                ' key, FindByqQuotationID would throw MissingPrimaryKeyException instead of
                ' searching.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqQuotationID}, true))
                ' All eight columns reject DBNull and none has a default value, so a row from
                ' NewFoDORDAVIOQuotationTrnRow must have every field set before it can be added.
                Me.columnqQuotationID.AllowDBNull = false
                Me.columnqQuotationID.Unique = true
                ' MaxLength applies only to string columns. Assigning a 20-character ID throws
                ' ArgumentException at set time, so the error does not wait until the row is
                ' added.
                Me.columnqQuotationID.MaxLength = 19
                Me.columnQuotationDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' Product type allows at most 3 characters, so "AB" and "ABC" pass and "ABCD" is
                ' rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPrice.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOQuotationTrnRow() As FoDORDAVIOQuotationTrnRow
                ' The returned row is detached and is not counted in Rows until it is passed to
                ' AddFoDORDAVIOQuotationTrnRow.
                Return CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow build FoDORDAVIOQuotationTrnRow, which the casts in Item,
                ' NewFoDORDAVIOQuotationTrnRow and the row events rely on.
                Return New FoDORDAVIOQuotationTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table asks for this type when it needs the row class, for example when
                ' it creates typed arrays of rows.
                Return GetType(FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before the typed event. Testing the event's backing delegate avoids creating a
                ' typed argument object when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowChanged(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a handler here travels back to the code that changed the
                ' row and aborts the change. Validation can therefore be placed in this event.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowChanging(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now e.Row is in the Deleted state, so a handler that reads its current field
                ' values gets DeletedRowInaccessibleException. Reading the Original version still
                ' works.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowDeleted(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row has not yet been marked deleted here, so handlers can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowDeleting(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' Remove drops the row at once instead of marking it Deleted. The removal
                ' therefore leaves no pending change for GetChanges or a data adapter update to
                ' act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema, so no table data from the caller is involved.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The schema-element wildcard may appear zero or more times without limit, while
                ' the diffgram wildcard below is required once. Lax processing validates content
                ' only where a schema for it is known.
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
                attribute2.FixedValue = "FoDORDAVIOQuotationTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This whole-dataset schema is what gets registered in xs, so serializers see the
                ' full dataset definition and not just this table.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the dataset's target namespace, each is
                ' compared byte for byte with the new one. An identical copy returns early without
                ' adding. For example, two tables of the same dataset both calling this add the
                ' schema once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate remaining after a shorter one and spoiling the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rejects most differing schemas without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first differing byte or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full pass to the end of s1 proves every byte matched.
                                ' Stopping early means this candidate differs, and the next one is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no registered schema
                ' matched byte for byte. In the second case, a schema with different content is
                ' added under the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass, so the schema set up inside the
                ' BeginInit/EndInit pair is built under the final table name.
                Me.TableName = "aaDORDAVIOMngCalsavo"
                ' BeginInit and EndInit bracket the schema setup so the table treats it as one
                ' initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies table-level settings only. No columns, constraints or rows are taken from
                ' the source table.
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because table.DataSet is read here.
                ' CaseSensitive is copied only when it differs from the dataset's own value, and
                ' otherwise the new table keeps its default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which yields the culture name. A source
                ' in fr-FR inside an en-US dataset copies fr-FR, while en-US in both copies
                ' nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' MinimumCapacity presizes the row storage to the source's capacity hint.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitClass is not called, so InitVars must bind the column fields afterwards.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' This and the other column accessors below return fields bound during
                    ' construction, so they are Nothing on an instance whose binding has not run.
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManagerNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnManagerName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ICNoPassportNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnICNoPassportNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CMSRLNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCMSRLNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InternalExternalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInternalExternal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPath
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartRowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStartRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastUploadDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastUploadDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManagerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnManagerType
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As in the quotation table, this count includes rows marked Deleted until
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngCalsavoRow
                Get
                    ' The cast expects every row in Rows to be an aaDORDAVIOMngCalsavoRow. An
                    ' index outside 0 to Count-1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),aaDORDAVIOMngCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
