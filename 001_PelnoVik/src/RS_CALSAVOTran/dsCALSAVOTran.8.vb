' Defines strongly typed ADO.NET table support inside the dsCALSAVOTran dataset: an XML schema
' provider for one nested table, and a full typed table of fund group records whose seven columns
' are keyed by qFundGrpCode. The public constructor builds the columns and the key once through
' InitClass. Deserialization and Clone instead rebuild the table and then call InitVars, which
' rebinds the private column fields by name so the typed column properties point at the live
' columns. Rows are made with the New/Add methods and looked up by key, and the base DataTable
' change and delete notifications are re-raised as typed events. Both GetTypedTableSchema
' functions describe their table for XML serialization and add the dataset schema to the caller's
' set unless a byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits DataSet
        
        Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllDataTable
            Inherits TypedTableBase(Of tbl_aaDORDAVIOFundCALSAVOAllRow)
            
            ''' <summary>
            ''' Builds the XML schema type for tbl_aaDORDAVIOFundCALSAVOAllDataTable. The type is an
            ''' open sequence of inline schema elements followed by diffgram content, plus two fixed
            ''' attributes that identify the dataset namespace and the table class. As a side effect
            ''' it registers the whole dataset schema in xs, but skips this when an identical schema
            ''' is already there, so repeated calls do not add duplicates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema; nothing is stored in it.
                Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema
                ' elements appear, including none, and Lax validates them only when a definition
                ' is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram-namespace
                ' element follows the inline schema elements.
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
                attribute2.FixedValue = "tbl_aaDORDAVIOFundCALSAVOAllDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared only against schemas already in xs under the same
                ' target namespace. If that namespace is absent, the comparison is skipped and the
                ' schema is added directly.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this dataset's serialized schema and is written once. Each
                        ' candidate is written into s2, which is truncated first so bytes left
                        ' from a longer earlier candidate cannot distort the comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped without reading.
                            ' Equal lengths also ensure s2 cannot run out before s1 inside the
                            ' byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step and the loop stops at the end of
                                ' s1 or at the first pair of bytes that differ; the loop body is
                                ' empty because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, the candidate is treated as the
                                ' same schema and the type is returned at once, leaving xs
                                ' unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs whether a match returned early, no candidate matched, or a Write
                        ' call threw, so both memory streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the dataset
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFundGrpCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFundGrpCalsavoRow)
            
            ''' <summary>
            ''' Column fields are filled by InitClass in the public constructor, or by InitVars
            ''' after deserialization or Clone. They are Nothing until one of these runs, and each
            ''' refers to a column owned by this table's Columns collection.
            ''' </summary>
            Private columnqFundGrpCode As DataColumn
            
            Private columnFundGrpName As DataColumn
            
            Private columnFundGrpPrefix As DataColumn
            
            Private columnFundGrpPrefixMap As DataColumn
            
            Private columnFundGrpType As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Names the table and then builds the columns and the unique key between BeginInit and
            ''' EndInit, so initialization completes only once the full structure exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOFundGrpCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns and does not
            ''' call InitClass or InitVars, so the column fields stay Nothing. The source table must
            ''' belong to a DataSet, because its settings are compared with that dataset's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its dataset. Otherwise this table keeps inheriting them from whatever
                ' dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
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
            ''' The base constructor restores columns, constraints and rows from the serialized
            ''' data, and InitVars then binds the fields to those restored columns by name instead
            ''' of creating new ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field, so it reflects whichever of InitClass
            ''' or InitVars last ran.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundGrpCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpNameColumn() As DataColumn
                Get
                    Return Me.columnFundGrpName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpPrefixColumn() As DataColumn
                Get
                    Return Me.columnFundGrpPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpPrefixMapColumn() As DataColumn
                Get
                    Return Me.columnFundGrpPrefixMap
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpTypeColumn() As DataColumn
                Get
                    Return Me.columnFundGrpType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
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
            ''' Casts the base row to the typed row; the cast holds because NewRowFromBuilder
            ''' creates every row. An index outside 0 to Count - 1 throws from the Rows indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundGrpCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOFundGrpCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides further down, each after the
            ''' matching base DataTable event, and only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundGrpCalsavoRowChanging As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundGrpCalsavoRowChanged As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundGrpCalsavoRowDeleting As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundGrpCalsavoRowDeleted As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFundGrpCalsavoRow(ByVal row As aaDORDAVIOFundGrpCalsavoRow)
                ' The row must come from this table's NewaaDORDAVIOFundGrpCalsavoRow and not already be in
                ' the table. Constraint checks run here.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go into ItemArray in the order InitClass added the columns, so a swapped pair
            ''' of arguments lands in the wrong columns. Rows.Add then enforces the key, so adding
            ''' the code "A1" a second time throws ConstraintException and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFundGrpCalsavoRow(ByVal qFundGrpCode As String, ByVal FundGrpName As String, ByVal FundGrpPrefix As String, ByVal FundGrpPrefixMap As String, ByVal FundGrpType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFundGrpCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so casting the new row to
                ' aaDORDAVIOFundGrpCalsavoRow cannot fail.
                Dim rowaaDORDAVIOFundGrpCalsavoRow As aaDORDAVIOFundGrpCalsavoRow = CType(Me.NewRow,aaDORDAVIOFundGrpCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundGrpCode, FundGrpName, FundGrpPrefix, FundGrpPrefixMap, FundGrpType, KeyInDate, KeyInBy}
                rowaaDORDAVIOFundGrpCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOFundGrpCalsavoRow)
                Return rowaaDORDAVIOFundGrpCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key that the constraint in InitClass sets on
            ''' qFundGrpCode. It returns Nothing when no row has that code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundGrpCode(ByVal qFundGrpCode As String) As aaDORDAVIOFundGrpCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundGrpCode}),aaDORDAVIOFundGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the table structure without rows, using CreateInstance to
            ''' build the copy. InitVars then rebinds the fields to the clone's own columns, so its
            ''' typed properties do not point at this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOFundGrpCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFundGrpCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when cloning or copying, so that the copy is this typed
            ''' class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOFundGrpCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A column missing from Columns leaves its field Nothing
            ''' rather than throwing here, so a later use of that field fails instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
                Me.columnFundGrpName = MyBase.Columns("FundGrpName")
                Me.columnFundGrpPrefix = MyBase.Columns("FundGrpPrefix")
                Me.columnFundGrpPrefixMap = MyBase.Columns("FundGrpPrefixMap")
                Me.columnFundGrpType = MyBase.Columns("FundGrpType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Called only from the public constructor. The other constructors rely on columns that
            ''' already exist plus InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the value order AddaaDORDAVIOFundGrpCalsavoRow puts into
                ' ItemArray, so reordering these lines shifts values into the wrong columns.
                Me.columnqFundGrpCode = New DataColumn("qFundGrpCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnFundGrpName = New DataColumn("FundGrpName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpName)
                Me.columnFundGrpPrefix = New DataColumn("FundGrpPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpPrefix)
                Me.columnFundGrpPrefixMap = New DataColumn("FundGrpPrefixMap", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpPrefixMap)
                Me.columnFundGrpType = New DataColumn("FundGrpType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpType)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True as the last argument makes qFundGrpCode the table's primary key,
                ' which Rows.Find in FindByqFundGrpCode requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundGrpCode}, true))
                ' All seven columns reject DBNull, so a row added without every value set fails
                ' when it is added.
                Me.columnqFundGrpCode.AllowDBNull = false
                Me.columnqFundGrpCode.Unique = true
                ' MaxLength caps string length, so a 16-character code is rejected while 15
                ' characters are accepted. The other string columns are capped the same way at
                ' 100, 6, 20, 25 and 20.
                Me.columnqFundGrpCode.MaxLength = 15
                Me.columnFundGrpName.AllowDBNull = false
                Me.columnFundGrpName.MaxLength = 100
                Me.columnFundGrpPrefix.AllowDBNull = false
                Me.columnFundGrpPrefix.MaxLength = 6
                Me.columnFundGrpPrefixMap.AllowDBNull = false
                Me.columnFundGrpPrefixMap.MaxLength = 20
                Me.columnFundGrpType.AllowDBNull = false
                Me.columnFundGrpType.MaxLength = 25
                ' KeyInDate is a Date column, so it has no MaxLength and only the null rule
                ' applies.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose values start as DBNull. It joins the table only through
            ''' AddaaDORDAVIOFundGrpCalsavoRow, and adding it before every column is set throws
            ''' NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFundGrpCalsavoRow() As aaDORDAVIOFundGrpCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOFundGrpCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is an aaDORDAVIOFundGrpCalsavoRow, which is why the change
                ' handlers below can cast e.Row directly.
                Return New aaDORDAVIOFundGrpCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it creates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOFundGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the plain RowChanged event fires before the typed
            ''' one. The null check avoids building event arguments when nobody is listening.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFundGrpCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundGrpCalsavoRowChanged(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, and an exception thrown by a handler propagates
            ''' out of the call that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFundGrpCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundGrpCalsavoRowChanging(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is marked Deleted, so reading that row's current values in a
            ''' handler throws; only original values remain readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFundGrpCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundGrpCalsavoRowDeleted(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the delete takes effect, so handlers still see the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFundGrpCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundGrpCalsavoRowDeleting(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so the row disappears
            ''' outright rather than staying as a pending deletion for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFundGrpCalsavoRow(ByVal row As aaDORDAVIOFundGrpCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works the same as GetTypedTableSchema in the class above. Only the tableTypeName
            ''' value differs, so changes to the comparison or registration logic must be made in
            ''' both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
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
                ' The fixed tableTypeName matches this class's name, so the XML type identifies
                ' aaDORDAVIOFundGrpCalsavoDataTable.
                attribute2.FixedValue = "aaDORDAVIOFundGrpCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas registered under the same target namespace are compared; otherwise
                ' the dataset schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate so its length reflects only the
                            ' schema just written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams together until s1 ends or a byte differs;
                                ' equal lengths were checked above.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without adding to xs.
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
                ' Reached when no registered schema matched, so the dataset schema is registered
                ' before returning the type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
