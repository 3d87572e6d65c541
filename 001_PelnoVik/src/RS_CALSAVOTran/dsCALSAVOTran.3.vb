' Defines two strongly typed tables nested in the dsCALSAVOTran dataset: the tail of the lookup
' table aaDORDAVIOFundCalsavoLookUpDataTable and all of v_LorvoVexFundPrefixCalsavoDataTable,
' which holds seven required string columns keyed on qFundCode. Each table relays the base
' DataTable row events as its own typed events, so handlers receive typed rows rather than plain
' DataRow objects. Column fields are filled either by InitClass, which builds the schema for a new
' table, or by InitVars, which looks existing columns up by name after deserialization or cloning.
' GetTypedTableSchema lets XML serialization describe a table while adding the dataset schema to a
' shared schema set at most once per identical content.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOFundCalsavoLookUpDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFundCalsavoLookUpRow)
            
            ''' <summary>
            ''' Lets the base class finish its deletion handling first, then raises the typed
            ''' Deleted event with the row cast to the lookup row type; the null check skips
            ''' building the event arguments when nothing is subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFundCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundCalsavoLookUpRowDeleted(Me, New aaDORDAVIOFundCalsavoLookUpRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same relay pattern as OnRowDeleted, but it runs before the row is marked deleted, so
            ''' subscribers still see the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFundCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundCalsavoLookUpRowDeleting(Me, New aaDORDAVIOFundCalsavoLookUpRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of only marking it
            ''' Deleted, so no pending deletion remains for a later database update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFundCalsavoLookUpRow(ByVal row As aaDORDAVIOFundCalsavoLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that XML serialization uses for this table: a sequence of
            ''' any XSD elements (zero or more) followed by one diffgram element, plus fixed
            ''' attributes naming the dataset namespace and the table type. As a side effect, it
            ''' makes sure the dataset's own schema is in the shared set xs without adding a
            ''' byte-identical copy twice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFundCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Only schemas already registered under the same target namespace need comparing;
                ' if the namespace is absent, the code falls straight through to xs.Add.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate from the set
                        ' is written into s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate, so
                            ' leftover bytes from a longer earlier schema cannot affect the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter: a 1200-byte dataset
                            ' schema is never scanned against a 1180-byte candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions are rewound after writing, and the loop advances
                                ' them together until s1 runs out or a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate counts as
                                ' identical, so the type is returned without adding the schema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was not yet in the set or no candidate matched; the
                ' dataset schema is registered and the type returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_LorvoVexFundPrefixCalsavoDataTable
            Inherits TypedTableBase(Of v_LorvoVexFundPrefixCalsavoRow)
            
            ''' <summary>
            ''' These seven fields cache the table's columns so the typed properties and the row
            ''' class avoid lookups by name; they are assigned by InitClass for a new table and by
            ''' InitVars otherwise.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnFundPrefix As DataColumn
            
            Private columnFundPrefixMap As DataColumn
            
            Private columnqFundGrpCode As DataColumn
            
            Private columnFundGrpPrefix As DataColumn
            
            Private columnFundGrpPrefixMap As DataColumn
            
            ''' <summary>
            ''' Sets the table name before building the columns; InitClass runs between BeginInit
            ''' and EndInit so the columns and constraints are added as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "v_LorvoVexFundPrefixCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table, taking CaseSensitive, Locale and Namespace
            ''' only when they differ from the owning dataset's values, so otherwise the new table
            ''' keeps its defaults. The argument's DataSet must not be Nothing, because each
            ''' comparison reads it. No columns are created here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, so InitVars only
            ''' binds the cached fields to them; calling InitClass here would try to add the same
            ''' columns a second time.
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
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixColumn() As DataColumn
                Get
                    Return Me.columnFundPrefix
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixMapColumn() As DataColumn
                Get
                    Return Me.columnFundPrefixMap
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundGrpCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpPrefixColumn() As DataColumn
                Get
                    Return Me.columnFundGrpPrefix
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundGrpPrefixMapColumn() As DataColumn
                Get
                    Return Me.columnFundGrpPrefixMap
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids; it simply reports Rows.Count, including rows
            ''' that are marked deleted but not yet removed.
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
            ''' Casts the untyped row at the position; an index outside 0 to Count minus 1 throws
            ''' from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexFundPrefixCalsavoRow
                Get
                    Return CType(Me.Rows(index),v_LorvoVexFundPrefixCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each after the
            ''' matching base handler has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexFundPrefixCalsavoRowChanging As v_LorvoVexFundPrefixCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexFundPrefixCalsavoRowChanged As v_LorvoVexFundPrefixCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexFundPrefixCalsavoRowDeleting As v_LorvoVexFundPrefixCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexFundPrefixCalsavoRowDeleted As v_LorvoVexFundPrefixCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that is already built, usually one from
            ''' Newv_LorvoVexFundPrefixCalsavoRow; a row that belongs to another table cannot be
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexFundPrefixCalsavoRow(ByVal row As v_LorvoVexFundPrefixCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The array order must match the order in
            ''' which InitClass adds the columns, since ItemArray assigns values by position. A
            ''' qFundCode that is already in the table breaks the primary key constraint, and the
            ''' Add fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexFundPrefixCalsavoRow( _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal FundPrefix As String,  _
                        ByVal FundPrefixMap As String,  _
                        ByVal qFundGrpCode As String,  _
                        ByVal FundGrpPrefix As String,  _
                        ByVal FundGrpPrefixMap As String) As v_LorvoVexFundPrefixCalsavoRow
                Dim rowv_LorvoVexFundPrefixCalsavoRow As v_LorvoVexFundPrefixCalsavoRow = CType(Me.NewRow,v_LorvoVexFundPrefixCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, FundPrefix, FundPrefixMap, qFundGrpCode, FundGrpPrefix, FundGrpPrefixMap}
                rowv_LorvoVexFundPrefixCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowv_LorvoVexFundPrefixCalsavoRow)
                Return rowv_LorvoVexFundPrefixCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find looks the row up through the primary key that InitClass sets on qFundCode,
            ''' so the lookup is indexed rather than a scan. It returns Nothing when no row has that
            ''' code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As v_LorvoVexFundPrefixCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),v_LorvoVexFundPrefixCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance from CreateInstance;
            ''' InitVars then binds the clone's cached fields to the clone's own columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As v_LorvoVexFundPrefixCalsavoDataTable = CType(MyBase.Clone,v_LorvoVexFundPrefixCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create instances of this typed table, for example while cloning,
            ''' instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New v_LorvoVexFundPrefixCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name; a name that is not in Columns leaves its field
            ''' Nothing, and the typed accessors that use it then fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundPrefix = MyBase.Columns("FundPrefix")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
                Me.columnFundGrpPrefix = MyBase.Columns("FundGrpPrefix")
                Me.columnFundGrpPrefixMap = MyBase.Columns("FundGrpPrefixMap")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the column positions that the value-based
            ''' Add function depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundPrefix = New DataColumn("FundPrefix", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefix)
                Me.columnFundPrefixMap = New DataColumn("FundPrefixMap", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefixMap)
                Me.columnqFundGrpCode = New DataColumn("qFundGrpCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnFundGrpPrefix = New DataColumn("FundGrpPrefix", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpPrefix)
                Me.columnFundGrpPrefixMap = New DataColumn("FundGrpPrefixMap", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundGrpPrefixMap)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqFundCode needs; setting Unique on the column afterwards matches the
                ' constraint already in place.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                ' MaxLength limits string length per column, so a 16-character fund code is
                ' rejected here while FundName allows up to 350 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnFundPrefix.AllowDBNull = false
                Me.columnFundPrefix.MaxLength = 15
                Me.columnFundPrefixMap.AllowDBNull = false
                Me.columnFundPrefixMap.MaxLength = 20
                Me.columnqFundGrpCode.AllowDBNull = false
                Me.columnqFundGrpCode.MaxLength = 15
                Me.columnFundGrpPrefix.AllowDBNull = false
                ' FundGrpPrefix is the shortest column at 6 characters, while the two map columns
                ' allow 20.
                Me.columnFundGrpPrefix.MaxLength = 6
                Me.columnFundGrpPrefixMap.AllowDBNull = false
                Me.columnFundGrpPrefixMap.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a row that already has this table's schema, ready for values to be set
            ''' before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexFundPrefixCalsavoRow() As v_LorvoVexFundPrefixCalsavoRow
                ' The new row is detached. It is not in the table until it is passed to
                ' Addv_LorvoVexFundPrefixCalsavoRow.
                Return CType(Me.NewRow,v_LorvoVexFundPrefixCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this method, which is why NewRow returns
            ''' v_LorvoVexFundPrefixCalsavoRow objects that the casts elsewhere in the class rely
            ''' on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New v_LorvoVexFundPrefixCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the concrete row type used for arrays of rows, such as the
            ''' results of Select.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexFundPrefixCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Raised after a row change has been committed to the table; the base handler runs
            ''' first so its listeners see the change before the typed subscribers do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.v_LorvoVexFundPrefixCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexFundPrefixCalsavoRowChanged(Me, New v_LorvoVexFundPrefixCalsavoRowChangeEvent(CType(e.Row,v_LorvoVexFundPrefixCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied, so typed subscribers can examine e.Action and
            ''' the proposed values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexFundPrefixCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexFundPrefixCalsavoRowChanging(Me, New v_LorvoVexFundPrefixCalsavoRowChangeEvent(CType(e.Row,v_LorvoVexFundPrefixCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Typed relay of the deletion that has just occurred; the row is now in the Deleted
            ''' state, so reading its current values fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexFundPrefixCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexFundPrefixCalsavoRowDeleted(Me, New v_LorvoVexFundPrefixCalsavoRowChangeEvent(CType(e.Row,v_LorvoVexFundPrefixCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row can still be read, just before it is marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexFundPrefixCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexFundPrefixCalsavoRowDeleting(Me, New v_LorvoVexFundPrefixCalsavoRowChangeEvent(CType(e.Row,v_LorvoVexFundPrefixCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' As with the lookup table, the row is removed from the collection entirely instead of
            ''' only being marked Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexFundPrefixCalsavoRow(ByVal row As v_LorvoVexFundPrefixCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
