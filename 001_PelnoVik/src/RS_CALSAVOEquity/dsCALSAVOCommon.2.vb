' Strongly typed wrappers for two tables of the dsCALSAVOCommon DataSet: a holiday table and a
' country table with five non-null columns keyed by a two-character, unique qCountryID. Each table
' turns the base DataTable row events into typed events by calling the base handler first and then
' raising its own event with the row cast to its typed row class. The country table builds its
' columns once in InitClass, called from the public constructor, and rebinds its cached column
' fields by name through InitVars after Clone or deserialization. Both tables answer XmlSerializer
' through GetTypedTableSchema, which adds the DataSet schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOCommonHolidayCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCommonHolidayCalsavoRow)
            
            ''' <summary>
            ''' The base handler runs before the typed event, so base-level listeners see the change
            ''' first. The CType throws InvalidCastException if e.Row is not an
            ''' aaDORDAVIOCommonHolidayCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowChanging(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Follows the same order as OnRowChanging: the base handler runs first, then the typed
            ''' Deleted event with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowDeleted(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The Deleting event fires while the row is still readable, before the delete
            ''' completes; the base handler runs before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOCommonHolidayCalsavoRowDeleting(Me, New aaDORDAVIOCommonHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCommonHolidayCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCommonHolidayCalsavoRow(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow)
                ' Rows.Remove takes the row out of the collection entirely rather than leaving it
                ' in the Deleted state. It therefore does not show up later as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table to XmlSerializer and registers
            ''' the DataSet schema in xs. The new dsCALSAVOCommon is used only for its namespace and
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is built on every call. Its Namespace feeds the fixed
                ' "namespace" attribute, and its schema is what gets registered in xs.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                ' The first wildcard admits, with lax validation, zero to unbounded elements from
                ' the XML Schema namespace, which is where an inline schema appears.
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, which carries the row data. Lax processing validates it only where a
                ' matching schema is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and this table's type name
                ' in the complex type. Readers of the schema can then tell which typed table it
                ' describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOCommonHolidayCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema is the schema that either matches a copy already in xs or gets added to
                ' it at the end.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison only runs when xs already holds schemas under the same target
                ' namespace. Otherwise the code falls straight through to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1. Each candidate from xs is then
                        ' serialized into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write lets one stream be reused for every
                            ' candidate schema in the namespace.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs is skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step from the start, one
                                ' byte from each per test. The loop stops at the end of s1 or at
                                ' the first test where the two bytes differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is taken as
                                ' already present. The type is returned without adding dsSchema,
                                ' so repeated calls do not register the schema twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has nothing under the target namespace, or when no
                ' candidate passed the comparison. In the second case xs ends up holding more than
                ' one schema for that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOCountryCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCountryCalsavoRow)
            
            ''' <summary>
            ''' These column references are cached for the typed properties and the row class.
            ''' InitClass assigns them at construction, and InitVars reassigns them by name after
            ''' Clone or deserialization.
            ''' </summary>
            Private columnqCountryID As Global.System.Data.DataColumn
            
            Private columnCountryName As Global.System.Data.DataColumn
            
            Private columnCalendarTemplate As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass runs. BeginInit and EndInit bracket the column
                ' and constraint setup as a single initialization of the table.
                MyBase.New
                Me.TableName = "aaDORDAVIOCountryCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from table, not its columns, and does not call
            ''' InitVars, so the column fields stay Nothing until InitVars runs. Passing a table
            ''' with no DataSet throws NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Where they are not copied, this table keeps
                ' following the DataSet it joins. Locales are compared through ToString, that is,
                ' by culture name.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
                ' The base constructor restores the columns from info. InitVars then points the
                ' cached fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field cached by InitClass or InitVars. Like the other column
                    ' properties, it returns Nothing on a table made through the Friend
                    ' constructor until InitVars has run.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CountryNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCountryName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalendarTemplateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCalendarTemplate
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
                    ' Rows.Count also includes rows in the Deleted state that have not yet been
                    ' accepted, so Count can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCountryCalsavoRow
                Get
                    ' The index must be between 0 and Count - 1; the underlying Rows indexer
                    ' throws IndexOutOfRangeException otherwise. The cast relies on
                    ' NewRowFromBuilder having created every row as an
                    ' aaDORDAVIOCountryCalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOCountryCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the OnRow overrides below, each after the base
            ''' handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowChanging As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowChanged As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowDeleting As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCountryCalsavoRowDeleted As aaDORDAVIOCountryCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOCountryCalsavoRow(ByVal row As aaDORDAVIOCountryCalsavoRow)
                ' The row must come from NewaaDORDAVIOCountryCalsavoRow on this table and still be
                ' detached. A row belonging to another table is rejected with ArgumentException,
                ' and a duplicate or missing qCountryID fails the constraints set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOCountryCalsavoRow(ByVal qCountryID As String, ByVal CountryName As String, ByVal CalendarTemplate As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCountryCalsavoRow
                Dim rowaaDORDAVIOCountryCalsavoRow As aaDORDAVIOCountryCalsavoRow = CType(Me.NewRow,aaDORDAVIOCountryCalsavoRow)
                ' The values are matched to columns by position, in InitClass order. For example,
                ' ("MY", "Malaysia", 1, Date.Today, "admin") sets qCountryID to "MY" and
                ' CalendarTemplate to 1; passing "MYS" as the first value breaks the two-character
                ' MaxLength with ArgumentException.
                Dim columnValuesArray() As Object = New Object() {qCountryID, CountryName, CalendarTemplate, KeyInDate, KeyInBy}
                rowaaDORDAVIOCountryCalsavoRow.ItemArray = columnValuesArray
                ' The row joins the table only here, so a duplicate qCountryID fails at this call
                ' and the row stays detached.
                Me.Rows.Add(rowaaDORDAVIOCountryCalsavoRow)
                Return rowaaDORDAVIOCountryCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCountryID(ByVal qCountryID As String) As aaDORDAVIOCountryCalsavoRow
                ' Rows.Find searches the primary key made from qCountryID by the UniqueConstraint
                ' in InitClass, and returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qCountryID}),aaDORDAVIOCountryCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure onto a table from CreateInstance, so the
                ' clone's cached fields may not refer to its own columns. InitVars rebinds them by
                ' name before the clone is returned.
                Dim cln As aaDORDAVIOCountryCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCountryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overriding CreateInstance makes base operations such as Clone produce this typed
                ' table instead of a plain DataTable.
                Return New aaDORDAVIOCountryCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name and yields Nothing if the name is absent, so these
                ' names must match the ones used in InitClass exactly.
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnCountryName = MyBase.Columns("CountryName")
                Me.columnCalendarTemplate = MyBase.Columns("CalendarTemplate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added defines the ItemArray order used by
                ' AddaaDORDAVIOCountryCalsavoRow.
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnCountryName = New Global.System.Data.DataColumn("CountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountryName)
                Me.columnCalendarTemplate = New Global.System.Data.DataColumn("CalendarTemplate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalendarTemplate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes this constraint the table's primary key, which Rows.Find
                ' in FindByqCountryID requires.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCountryID}, true))
                Me.columnqCountryID.AllowDBNull = false
                Me.columnqCountryID.Unique = true
                ' Assigning a qCountryID longer than two characters, for example "ABC", is
                ' rejected with ArgumentException.
                Me.columnqCountryID.MaxLength = 2
                Me.columnCountryName.AllowDBNull = false
                ' CountryName values over 50 characters are rejected in the same way as over-long
                ' IDs.
                Me.columnCountryName.MaxLength = 50
                ' No column accepts DBNull. A row from NewaaDORDAVIOCountryCalsavoRow therefore needs all
                ' five values set before it can be added.
                Me.columnCalendarTemplate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is capped at 20 characters. CalendarTemplate and KeyInDate have no
                ' length limit because they are not strings.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The row is created detached. It joins the table only through AddaaDORDAVIOCountryCalsavoRow
            ''' or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOCountryCalsavoRow() As aaDORDAVIOCountryCalsavoRow
                ' NewRow calls NewRowFromBuilder below, so the cast to the typed row always holds
                ' for rows created here.
                Return CType(Me.NewRow,aaDORDAVIOCountryCalsavoRow)
            End Function
            
            ''' <summary>
            ''' This makes every row of this table an aaDORDAVIOCountryCalsavoRow, so the casts in Item,
            ''' FindByqCountryID and the row events succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCountryCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, matching the type
                ' NewRowFromBuilder creates.
                Return GetType(aaDORDAVIOCountryCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast assumes e.Row is of this table's typed row class, which
                ' NewRowFromBuilder guarantees for rows made by this table.
                RaiseEvent aaDORDAVIOCountryCalsavoRowChanged(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Handlers of the typed Changing event run after the base handler and before the
                ' change is committed.
                RaiseEvent aaDORDAVIOCountryCalsavoRowChanging(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed Deleted event fires after the base handler; the row passed in is
                ' already in the Deleted state.
                RaiseEvent aaDORDAVIOCountryCalsavoRowDeleted(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The typed Deleting event fires before the row is marked Deleted, so its values
                ' can still be read.
                RaiseEvent aaDORDAVIOCountryCalsavoRowDeleting(Me, New aaDORDAVIOCountryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCountryCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCountryCalsavoRow(ByVal row As aaDORDAVIOCountryCalsavoRow)
                ' Like the holiday table's Remove method, this removes the row outright rather
                ' than marking it Deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the same wildcard-and-attribute type as the holiday table, differing only
                ' in the tableTypeName value.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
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
                ' The fixed tableTypeName is the only thing that tells this table's schema type
                ' apart from the holiday table's.
                attribute2.FixedValue = "aaDORDAVIOCountryCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Both tables register the same DataSet schema. When one XmlSchemaSet serves both,
                ' the comparison below keeps a second identical copy from being added.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas under the DataSet's target namespace are candidates;
                        ' schemas in other namespaces of xs are never compared.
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
                                ' A candidate that reads through to the end of s1 ends the search,
                                ' and dsSchema is not added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit, including the early Return of the
                        ' match above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema in xs was taken as a match, so dsSchema is added
                ' to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
