' Defines two strongly typed DataTables nested in the dsCALSAVOGeneral DataSet:
' FoDORDAVIOQuotationTrnDataTable, an eight-column table keyed by qQuotationID, and
' aaDORDAVIOMngCalsavoDataTable, which holds thirteen column fields with matching accessors.
' Columns are built in InitClass and re-bound by name in InitVars after cloning or
' deserialization, and the typed column properties simply return those cached fields. Rows are
' created through NewRow, which NewRowFromBuilder turns into the typed row class, and then pass
' through Rows.Add, where the key, null and length rules set in InitClass are enforced. Row
' notifications flow from the DataTable overrides into table-specific events that fire only when a
' handler is attached. GetTypedTableSchema supplies the XML schema used for serialization and adds
' the DataSet schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOQuotationTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
            
            ''' <summary>
            ''' The column properties hand back the DataColumn fields that InitClass creates or
            ''' InitVars looks up by name, so they are Nothing until one of those has run on this
            ''' instance.
            ''' </summary>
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
                    ' Rows.Count also counts rows that are marked Deleted but not yet accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOQuotationTrnRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table a
                    ' FoDORDAVIOQuotationTrnRow; an index outside 0 to Count - 1 throws from the
                    ' underlying row collection.
                    Return CType(Me.Rows(index),FoDORDAVIOQuotationTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events below are raised only by the OnRow* overrides in this class,
            ''' after the base DataTable events.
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
            Public Overloads Sub AddFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' Adding enforces the table's constraints, so a row whose qQuotationID duplicates
                ' an existing one, or with a null in a non-nullable column, is rejected here; a
                ' row that already belongs to another table is also refused.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOQuotationTrnRow( _
                        ByVal qQuotationID As String,  _
                        ByVal QuotationDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal Price As Double,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As FoDORDAVIOQuotationTrnRow
                ' NewRow goes through NewRowFromBuilder, so the new row is already the typed class
                ' and still detached from the table.
                Dim rowFoDORDAVIOQuotationTrnRow As FoDORDAVIOQuotationTrnRow = CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
                ' Values are assigned by position, so this order must match the order in which
                ' InitClass adds the columns: for example "Q1" lands in qQuotationID, the first
                ' column, and KeyInBy, the eighth value, lands in the eighth column.
                Dim columnValuesArray() As Object = New Object() {qQuotationID, QuotationDate, qStockCode, qProductType, qCPCode, Price, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column type and checks MaxLength,
                ' so a qQuotationID longer than 19 characters fails here, before the row is added.
                rowFoDORDAVIOQuotationTrnRow.ItemArray = columnValuesArray
                ' The unique key and the not-null rules are checked on this Add, so a duplicate
                ' quotation ID raises an exception and leaves the new row out of the table.
                Me.Rows.Add(rowFoDORDAVIOQuotationTrnRow)
                Return rowFoDORDAVIOQuotationTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqQuotationID(ByVal qQuotationID As String) As FoDORDAVIOQuotationTrnRow
                ' Rows.Find searches the primary key, which is qQuotationID because InitClass
                ' registers Constraint1 as the primary key; it returns Nothing when no row
                ' matches.
                Return CType(Me.Rows.Find(New Object() {qQuotationID}),FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema without rows into a new instance obtained from
                ' CreateInstance.
                Dim cln As FoDORDAVIOQuotationTrnDataTable = CType(MyBase.Clone,FoDORDAVIOQuotationTrnDataTable)
                ' InitVars re-reads the column fields by name from the clone's own Columns
                ' collection, so the typed accessors of the clone refer to its columns and not to
                ' this table's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overriding CreateInstance makes base operations such as Clone produce this typed
                ' table instead of a plain DataTable.
                Return New FoDORDAVIOQuotationTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                ' The order of these Columns.Add calls fixes each column's position, which the
                ' ItemArray built in AddFoDORDAVIOQuotationTrnRow depends on.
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
                ' The True argument makes this unique constraint the table's primary key, which is
                ' what lets FindByqQuotationID use Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqQuotationID}, true))
                ' The following settings reject nulls in every column and cap string lengths: 19
                ' for qQuotationID, 50 for qStockCode and KeyInBy, 3 for qProductType and 20 for
                ' qCPCode; the Date and Double columns have no length limit.
                Me.columnqQuotationID.AllowDBNull = false
                Me.columnqQuotationID.Unique = true
                Me.columnqQuotationID.MaxLength = 19
                Me.columnQuotationDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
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
                ' The returned row is detached; it becomes part of the table only once it is
                ' passed to AddFoDORDAVIOQuotationTrnRow or Rows.Add.
                Return CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow return the typed row class, which is what the casts in
                ' AddFoDORDAVIOQuotationTrnRow and NewFoDORDAVIOQuotationTrnRow rely on.
                Return New FoDORDAVIOQuotationTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it builds arrays of rows.
                Return GetType(FoDORDAVIOQuotationTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event runs first, then the typed event, which is raised only when the
                ' backing delegate has at least one handler, so no typed event object is built
                ' when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowChanged(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern as OnRowChanged, but fires before the change is applied
                ' to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowChanging(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so handlers should read
                ' its values through the Original version rather than the current one.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowDeleted(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, so its current values can still be read
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOQuotationTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOQuotationTrnRowDeleting(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' Rows.Remove detaches the row at once rather than marking it Deleted, so no
                ' pending delete remains for later change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this XML Schema wildcard
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once and, left at the default
                ' MaxOccurs, at most once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values record the DataSet namespace and the table type name
                ' in the emitted schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOQuotationTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is
                ' compared byte for byte with the DataSet schema so that an identical copy is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1; each candidate is rewritten
                        ' into s2, which is emptied first by SetLength(0).
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so only equal-length pairs
                            ' are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reading advances both streams together and stops at the first
                                ' differing byte or at the end of s1; with two 120-byte streams
                                ' that differ at byte 40, reading stops early and the loop moves
                                ' on to the next schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and the type is returned without adding it.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early return of a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when xs held nothing for
                ' that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            ''' <summary>
            ''' These fields cache the thirteen columns of aaDORDAVIOMngCalsavo; the constructor
            ''' runs InitClass and the deserialization constructor runs InitVars, and the column
            ''' properties below return these references.
            ''' </summary>
            Private columnqManagerCode As Global.System.Data.DataColumn
            
            Private columnManagerName As Global.System.Data.DataColumn
            
            Private columnICNoPassportNo As Global.System.Data.DataColumn
            
            Private columnCMSRLNo As Global.System.Data.DataColumn
            
            Private columnInternalExternal As Global.System.Data.DataColumn
            
            Private columnActive As Global.System.Data.DataColumn
            
            Private columnPath As Global.System.Data.DataColumn
            
            Private columnStartRow As Global.System.Data.DataColumn
            
            Private columnLastUploadDate As Global.System.Data.DataColumn
            
            Private columnqCountryID As Global.System.Data.DataColumn
            
            Private columnManagerType As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so that the table is named while its
                ' columns are built.
                Me.TableName = "aaDORDAVIOMngCalsavo"
                ' BeginInit and EndInit bracket InitClass so that the table stays in
                ' initialization mode while its columns and constraints are set up.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides the DataSet value, so a value the source merely inherited stays
                ' inherited here as well.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, that is by culture name, rather than by
                ' object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they differ from
                ' the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field directly, without a lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
                Get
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
                    ' As in the other table, this counts rows in every state, including rows
                    ' marked Deleted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngCalsavoRow
                Get
                    ' The cast assumes every row is the aaDORDAVIOMngCalsavoRow type; an index
                    ' outside 0 to Count - 1 throws from the row collection.
                    Return CType(Me.Rows(index),aaDORDAVIOMngCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
