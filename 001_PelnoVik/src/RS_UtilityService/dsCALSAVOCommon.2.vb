' Defines two typed ADO.NET DataTables nested in the dsCALSAVOCommon DataSet. One is a city table
' keyed by three ID columns together; the other is a common-holiday table keyed by a single ID
' column. InitClass builds each table's columns and constraints, and InitVars later re-binds the
' cached column fields by name after a clone or deserialization. Rows are created through NewRow
' and NewRowFromBuilder, so every row is typed, and the row-event overrides call the base handler
' before raising a typed event. GetTypedTableSchema describes a table for XML serialization and
' adds the dataset schema to the schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOCommon
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOCityCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOCityCalsavoRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' DataTable.Clone and Copy obtain their new table from CreateInstance, so returning
            ' the typed table keeps clones of this table typed instead of plain DataTable objects.
            Return New aaDORDAVIOCityCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each cached column field to the column of the same name already in the
            ' collection, without creating columns; a name that is absent leaves that field as
            ' Nothing.
            Me.columnqCityID = MyBase.Columns("qCityID")
            Me.columnCityName = MyBase.Columns("CityName")
            Me.columnqStateID = MyBase.Columns("qStateID")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which is the order ItemArray values must follow;
            ' all are strings except KeyInDate, which is a Date.
            Me.columnqCityID = New DataColumn("qCityID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCityID)
            Me.columnCityName = New DataColumn("CityName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityName)
            Me.columnqStateID = New DataColumn("qStateID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStateID)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The unique constraint spans the three ID columns together and is flagged as primary
            ' key, so ("001","S1","MY") and ("001","S2","MY") can coexist, but a second
            ' ("001","S1","MY") throws ConstraintException; Rows.Find then needs all three values
            ' in this order.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCityID, Me.columnqStateID, Me.columnqCountryID}, true))
            ' Every column in this table rejects DBNull, and MaxLength caps string values, so a
            ' six-character qCityID is refused when assigned.
            Me.columnqCityID.AllowDBNull = false
            Me.columnqCityID.MaxLength = 5
            Me.columnCityName.AllowDBNull = false
            Me.columnCityName.MaxLength = 50
            Me.columnqStateID.AllowDBNull = false
            Me.columnqStateID.MaxLength = 5
            Me.columnqCountryID.AllowDBNull = false
            ' qCountryID is capped at two characters, the same limit the holiday table uses for
            ' its qCountryID.
            Me.columnqCountryID.MaxLength = 2
            ' KeyInDate gets no MaxLength because it is a Date column; only the non-null rule
            ' applies.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOCityCalsavoRow() As aaDORDAVIOCityCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast holds; the row is detached until
            ' it is added to Rows.
            Return CType(Me.NewRow,aaDORDAVIOCityCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it needs a row object, for NewRow as well as for
            ' loading, which is why every row in Rows is of the typed row class.
            Return New aaDORDAVIOCityCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds, for example when it creates
            ' row arrays.
            Return GetType(aaDORDAVIOCityCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ' the typed event; the cast of e.Row holds because all rows come from
            ' NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOCityCalsavoRowChanged(Me, New aaDORDAVIOCityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCityCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the edit is committed; an exception thrown by a handler
            ' propagates out of the edit call.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOCityCalsavoRowChanging(Me, New aaDORDAVIOCityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCityCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' In the Deleted event the row's RowState is Deleted, so a handler that reads current
            ' column values gets DeletedRowInaccessibleException.
            RaiseEvent aaDORDAVIOCityCalsavoRowDeleted(Me, New aaDORDAVIOCityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCityCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOCityCalsavoRowDeleting(Me, New aaDORDAVIOCityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCityCalsavoRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOCityCalsavoRow(ByVal row As aaDORDAVIOCityCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once, leaving no Deleted row
            ' behind for a later update, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type an XML serializer uses to describe this table: a sequence of
            ' wildcard content plus two fixed attributes naming the dataset namespace and the
            ' table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            ' First wildcard: zero or more elements from the XML Schema namespace, with
            ' Decimal.MaxValue used as unbounded and lax validation.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element from the diffgram namespace, since MinOccurs is
            ' 1 and MaxOccurs keeps its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values let a reader of the schema recover the dataset namespace
            ' and the concrete table type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOCityCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is written out and compared below so that it is not added
            ' again when the set already holds an identical copy for that namespace, as can happen
            ' when several tables are described in one set.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each existing schema with the
                    ' same target namespace is written into s2, which SetLength(0) empties before
                    ' every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter; only outputs of equal length
                        ' are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step while the bytes agree, stopping at the
                            ' end of s1 or at the first byte that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan has consumed all of s1, the set is treated as already
                            ' holding this schema and the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the dataset schema
            ' is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOCommonHolidayCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOCommonHolidayCalsavoRow)
        
        ''' <summary>
        ''' Cached column fields let the typed properties avoid name lookups; InitClass fills them
        ''' on construction, and InitVars fills them after a clone or deserialization.
        ''' </summary>
        Private columnqComHolidayID As DataColumn
        
        Private columnComHolidayDesc As DataColumn
        
        Private columnComHolidayDate As DataColumn
        
        Private columnqCountryID As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass, and BeginInit and EndInit bracket the column and
            ' constraint setup.
            MyBase.New
            Me.TableName = "aaDORDAVIOCommonHolidayCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The comparisons read table.DataSet, so the source table must belong to a dataset or
            ' a NullReferenceException occurs here; a setting equal to the dataset's is left to be
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Base deserialization restores columns, rows and constraints; InitClass does not run
            ' here, so InitVars binds the fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qComHolidayIDColumn() As DataColumn
            Get
                ' Column properties return the cached fields and therefore return Nothing if
                ' InitClass or InitVars never filled them.
                Return Me.columnqComHolidayID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComHolidayDescColumn() As DataColumn
            Get
                Return Me.columnComHolidayDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComHolidayDateColumn() As DataColumn
            Get
                Return Me.columnComHolidayDate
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted;
                ' Browsable(false) hides this property from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCommonHolidayCalsavoRow
            Get
                ' The index is zero-based, and an index out of range throws
                ' IndexOutOfRangeException from the Rows collection.
                Return CType(Me.Rows(index),aaDORDAVIOCommonHolidayCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of DataTable's row events; handlers receive the row already cast to
        ''' the holiday row type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCommonHolidayCalsavoRowChanging As aaDORDAVIOCommonHolidayCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCommonHolidayCalsavoRowChanged As aaDORDAVIOCommonHolidayCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCommonHolidayCalsavoRowDeleting As aaDORDAVIOCommonHolidayCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCommonHolidayCalsavoRowDeleted As aaDORDAVIOCommonHolidayCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOCommonHolidayCalsavoRow(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow)
            ' The row must be detached and made by this table, for example by
            ' NewaaDORDAVIOCommonHolidayCalsavoRow; a row that already belongs to another table is
            ' rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOCommonHolidayCalsavoRow(ByVal qComHolidayID As String, ByVal ComHolidayDesc As String, ByVal ComHolidayDate As String, ByVal qCountryID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCommonHolidayCalsavoRow
            ' Values are placed in InitClass column order: ID, description, date, country, key-in
            ' date, key-in by; ComHolidayDate is text of at most four characters, not a Date.
            Dim rowaaDORDAVIOCommonHolidayCalsavoRow As aaDORDAVIOCommonHolidayCalsavoRow = CType(Me.NewRow,aaDORDAVIOCommonHolidayCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qComHolidayID, ComHolidayDesc, ComHolidayDate, qCountryID, KeyInDate, KeyInBy}
            ' Assigning ItemArray checks types and lengths, and Rows.Add then enforces non-null
            ' and uniqueness, so a duplicate qComHolidayID throws ConstraintException and the row
            ' is not added.
            rowaaDORDAVIOCommonHolidayCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOCommonHolidayCalsavoRow)
            Return rowaaDORDAVIOCommonHolidayCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqComHolidayID(ByVal qComHolidayID As String) As aaDORDAVIOCommonHolidayCalsavoRow
            ' Find relies on the single-column primary key from Constraint1 and returns Nothing
            ' when no row has that qComHolidayID.
            Return CType(Me.Rows.Find(New Object() {qComHolidayID}),aaDORDAVIOCommonHolidayCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema; InitVars
            ' then points the cached fields at the clone's own columns, since without it they
            ' would stay Nothing.
            Dim cln As aaDORDAVIOCommonHolidayCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCommonHolidayCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaDORDAVIOCommonHolidayCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name in the existing collection; a missing name leaves that
            ' field as Nothing.
            Me.columnqComHolidayID = MyBase.Columns("qComHolidayID")
            Me.columnComHolidayDesc = MyBase.Columns("ComHolidayDesc")
            Me.columnComHolidayDate = MyBase.Columns("ComHolidayDate")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqComHolidayID = New DataColumn("qComHolidayID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqComHolidayID)
            Me.columnComHolidayDesc = New DataColumn("ComHolidayDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComHolidayDesc)
            Me.columnComHolidayDate = New DataColumn("ComHolidayDate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComHolidayDate)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' qComHolidayID alone is the primary key; the Unique flag below states the same rule,
            ' and the ID may be at most 15 characters.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqComHolidayID}, true))
            Me.columnqComHolidayID.AllowDBNull = false
            Me.columnqComHolidayID.Unique = true
            Me.columnqComHolidayID.MaxLength = 15
            Me.columnComHolidayDesc.AllowDBNull = false
            Me.columnComHolidayDesc.MaxLength = 50
            Me.columnComHolidayDate.AllowDBNull = false
            ' ComHolidayDate is stored as text capped at four characters; this table does no date
            ' parsing or range checking on it.
            Me.columnComHolidayDate.MaxLength = 4
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOCommonHolidayCalsavoRow() As aaDORDAVIOCommonHolidayCalsavoRow
            ' The row comes from NewRowFromBuilder, so the cast holds; it stays detached until
            ' AddaaDORDAVIOCommonHolidayCalsavoRow or Rows.Add is called.
            Return CType(Me.NewRow,aaDORDAVIOCommonHolidayCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates, whether from NewRow or from loading, is built here as
            ' the typed holiday row.
            Return New aaDORDAVIOCommonHolidayCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base DataTable.
            Return GetType(aaDORDAVIOCommonHolidayCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs before the typed Changed event, so plain RowChanged
            ' subscribers see the change first.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowChanged(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
