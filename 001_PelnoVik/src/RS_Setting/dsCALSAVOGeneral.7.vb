' Defines part of the typed dataset dsCALSAVOGeneral: the rest of FoDORDAVIOQuotationTrnDataTable,
' which holds quotation rows keyed by qQuotationID, and the constructors, column accessors and
' indexer of aaDORDAVIOMngCalsavoDataTable. Columns are created once by InitClass and cached in
' fields. InitVars looks the same fields up again by column name after a clone or deserialization,
' so every column property, the Add methods and Find depend on one of the two having run. Each
' row-event override calls the base handler and then raises the table's own typed event.
' GetTypedTableSchema supplies the XML schema and adds the dataset schema to the caller's schema
' set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOQuotationTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
            
            ''' <summary>
            ''' Returns the field that InitClass or InitVars fills, so it is Nothing on an instance
            ''' where neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Forwards Rows.Count, so rows marked Deleted but not yet accepted are still counted.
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
            ''' Rows(index) throws IndexOutOfRangeException outside 0 to Count-1. The cast succeeds
            ''' because NewRowFromBuilder makes every row in this table a typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOQuotationTrnRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOQuotationTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only by the OnRow overrides below, each after the
            ''' matching base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowChanging As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowChanged As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowDeleting As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOQuotationTrnRowDeleted As FoDORDAVIOQuotationTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewFoDORDAVIOQuotationTrnRow and still be
            ''' detached. Adding it runs the constraints, so a duplicate qQuotationID or an unset
            ''' column makes Rows.Add throw and leaves the row out.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOQuotationTrnRow(ByVal qQuotationID As String, ByVal QuotationDate As Date, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Price As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOQuotationTrnRow
                ' Starts from NewRow so the row carries this table's schema before the values are
                ' assigned.
                Dim rowFoDORDAVIOQuotationTrnRow As FoDORDAVIOQuotationTrnRow = CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
                ' The array order must match the column order set up in InitClass: index 0 is
                ' qQuotationID, 5 is Price and 7 is KeyInBy. Swapping two String arguments
                ' compiles and lands the values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qQuotationID, QuotationDate, qStockCode, qProductType, qCPCode, Price, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' qProductType of four characters fails here, before the row is added.
                rowFoDORDAVIOQuotationTrnRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the primary key. Calling this twice with qQuotationID "Q1"
                ' makes the second call throw ConstraintException.
                Me.Rows.Add(rowFoDORDAVIOQuotationTrnRow)
                Return rowFoDORDAVIOQuotationTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqQuotationID(ByVal qQuotationID As String) As FoDORDAVIOQuotationTrnRow
                ' Rows.Find needs a primary key, which Constraint1 in InitClass provides. It
                ' returns Nothing when no row matches, and the string match follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qQuotationID}),FoDORDAVIOQuotationTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies columns and
                ' constraints, but not the cached column fields.
                Dim cln As FoDORDAVIOQuotationTrnDataTable = CType(MyBase.Clone,FoDORDAVIOQuotationTrnDataTable)
                ' Rebinds the cached fields on the copy. Without this step, every column property
                ' on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh table, which is how clones
                ' and copies keep the typed class.
                Return New FoDORDAVIOQuotationTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, so a column missing from a loaded schema leaves its
                ' field Nothing without raising an error.
                Me.columnqQuotationID = MyBase.Columns("qQuotationID")
                Me.columnQuotationDate = MyBase.Columns("QuotationDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls below fixes the ItemArray positions that
                ' AddFoDORDAVIOQuotationTrnRow relies on.
                Me.columnqQuotationID = New DataColumn("qQuotationID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqQuotationID)
                Me.columnQuotationDate = New DataColumn("QuotationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuotationDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The third argument True makes qQuotationID the table's primary key, which
                ' FindByqQuotationID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqQuotationID}, true))
                ' Every column below disallows nulls and none has a default value, so a freshly
                ' created row must have all eight values set before Rows.Add, or it throws
                ' NoNullAllowedException.
                Me.columnqQuotationID.AllowDBNull = false
                Me.columnqQuotationID.Unique = true
                ' A qQuotationID longer than 19 characters is rejected on assignment; for example,
                ' a 20-character ID throws ArgumentException.
                Me.columnqQuotationID.MaxLength = 19
                Me.columnQuotationDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' qProductType holds at most 3 characters, and qCPCode, set next, at most 20.
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPrice.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOQuotationTrnRow() As FoDORDAVIOQuotationTrnRow
                ' The returned row is detached and stays outside the table until it is passed to
                ' AddFoDORDAVIOQuotationTrnRow.
                Return CType(Me.NewRow,FoDORDAVIOQuotationTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what makes NewRow return the typed row, so the casts in
                ' NewFoDORDAVIOQuotationTrnRow and the Add method depend on it.
                Return New FoDORDAVIOQuotationTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it creates row arrays, for example in Select
                ' results.
                Return GetType(FoDORDAVIOQuotationTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so listeners on the untyped RowChanged event fire
                ' before the typed event. The cast holds because every row here is a
                ' FoDORDAVIOQuotationTrnRow.
                MyBase.OnRowChanged(e)
                RaiseEvent FoDORDAVIOQuotationTrnRowChanged(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed, so an exception thrown from a typed
                ' handler propagates out of the operation that caused the change.
                RaiseEvent FoDORDAVIOQuotationTrnRowChanging(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this fires, the row's state is Deleted, so handlers cannot read its
                ' current values, only its original version.
                RaiseEvent FoDORDAVIOQuotationTrnRowDeleted(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires before the row is marked Deleted. An exception from a handler propagates
                ' out of Delete and leaves the row unchanged.
                RaiseEvent FoDORDAVIOQuotationTrnRowDeleting(Me, New FoDORDAVIOQuotationTrnRowChangeEvent(CType(e.Row,FoDORDAVIOQuotationTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOQuotationTrnRow(ByVal row As FoDORDAVIOQuotationTrnRow)
                ' Rows.Remove detaches the row at once, unlike Delete, so no Deleted row remains
                ' for a data adapter to send as a delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that the XML serializer uses for this table: a sequence
                ' of two wildcards plus two fixed attributes.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance supplies the namespace and the full dataset schema
                ' used below.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace zero or more
                ' times; Decimal.MaxValue is how unbounded is expressed.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one diffgram element, since MinOccurs is 1
                ' and MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes tie the serialized content back
                ' to this dataset and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOQuotationTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared with the set's schemas only when the set already
                ' has one with the same target namespace.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is
                        ' rewritten into s2 after SetLength(0) clears the previous one.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; schemas of different sizes are
                            ' never compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. For
                                ' example, with two 10-byte streams that differ at the fourth
                                ' byte, the loop leaves s1.Position at 4, short of 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching the end means every byte matched, so the type
                                ' is returned without adding a duplicate schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the namespace exists
                ' but every schema under it differs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so its columns and constraints are
            ''' applied together when EndInit completes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOMngCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning dataset, so otherwise this table keeps inheriting them from its dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so en-US and en-GB count as
                ' different and the locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied. This constructor creates no
                ' columns, because it does not call InitClass.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then reattaches the cached column fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties here, this returns a field set by InitClass or
            ''' InitVars, and is Nothing until one of them has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As DataColumn
                Get
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManagerNameColumn() As DataColumn
                Get
                    Return Me.columnManagerName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ICNoPassportNoColumn() As DataColumn
                Get
                    Return Me.columnICNoPassportNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CMSRLNoColumn() As DataColumn
                Get
                    Return Me.columnCMSRLNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InternalExternalColumn() As DataColumn
                Get
                    Return Me.columnInternalExternal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PathColumn() As DataColumn
                Get
                    Return Me.columnPath
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartRowColumn() As DataColumn
                Get
                    Return Me.columnStartRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastUploadDateColumn() As DataColumn
                Get
                    Return Me.columnLastUploadDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ManagerTypeColumn() As DataColumn
                Get
                    Return Me.columnManagerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Forwards Rows.Count, so rows that are Deleted but not yet accepted are included.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOMngCalsavoRow
                Get
                    ' Throws IndexOutOfRangeException for an index outside 0 to Count-1. Otherwise
                    ' it returns the typed row at that position.
                    Return CType(Me.Rows(index),aaDORDAVIOMngCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
