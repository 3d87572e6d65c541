' Defines two strongly typed tables nested in the DsProGenFo DataSet. FoCTMMapStockPdfDataTable
' holds five required columns keyed by a unique qExtCode, and offers typed add, find and remove
' methods, typed row events and an XML schema hook for serialization. Each table keeps its
' DataColumn objects in private fields, which InitClass fills when the table is built fresh and
' InitVars fills by column name after deserialization or cloning. Its typed accessors and the
' ItemArray-based add method depend on those fields and on the column order set in InitClass.
' LorvoVexPositionMstHst_OverviewDataTable exposes ten columns through the same cached-field
' pattern.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute makes XmlSerializer call GetTypedTableSchema instead of
        ''' reflecting over the class. The table is keyed by qExtCode through the primary-key
        ''' constraint added in InitClass.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FoCTMMapStockPdfDataTable
            Inherits TypedTableBase(Of FoCTMMapStockPdfRow)
            
            ''' <summary>
            ''' Cached column reference read by qExtCodeColumn. It is set by InitClass on fresh
            ''' construction or by InitVars after deserialization and Clone. If it were left unset,
            ''' the accessor would return Nothing.
            ''' </summary>
            Private columnqExtCode As DataColumn
            
            ''' <summary>
            ''' Required string column, limited to 50 characters by InitClass.
            ''' </summary>
            Private columnqLocalCode As DataColumn
            
            ''' <summary>
            ''' Required string column, limited to 50 characters by InitClass.
            ''' </summary>
            Private columnSourceType As DataColumn
            
            ''' <summary>
            ''' Required Date column. It has no length limit, since MaxLength applies only to string
            ''' columns.
            ''' </summary>
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' Required string column, limited to 50 characters by InitClass.
            ''' </summary>
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Builds an empty table named FoCTMMapStockPdf. InitClass runs between BeginInit and
            ''' EndInit, so the columns and the primary-key constraint are added as one
            ''' initialization batch before the table is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCTMMapStockPdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but adds no columns and calls
            ''' neither InitClass nor InitVars, so the column fields stay Nothing here. The table
            ''' passed in must belong to a DataSet, because its DataSet's properties are read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning DataSet's. When they match, this table keeps inheriting those settings
                ' from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, two distinct
                ' CultureInfo objects for en-US count as equal, and nothing is copied.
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
            ''' Deserialization constructor. The base restores the columns and rows from the stream,
            ''' then InitVars binds the cached fields to those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every column accessor here, this returns the cached field rather than looking
            ''' up Columns by name each time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExtCodeColumn() As DataColumn
                Get
                    Return Me.columnqExtCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLocalCodeColumn() As DataColumn
                Get
                    Return Me.columnqLocalCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn() As DataColumn
                Get
                    Return Me.columnSourceType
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
            ''' Same value as Rows.Count. Browsable(false) hides it from property grids.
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
            ''' Default property, so table(0) returns the first row already typed. An index outside
            ''' 0 to Count-1 fails inside Rows, and the cast assumes every row was created through
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMMapStockPdfRow
                Get
                    Return CType(Me.Rows(index),FoCTMMapStockPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is committed, and carries the typed row
            ''' with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowChanging As FoCTMMapStockPdfRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowChanged As FoCTMMapStockPdfRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowDeleting As FoCTMMapStockPdfRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after a row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapStockPdfRowDeleted As FoCTMMapStockPdfRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already created by NewFoCTMMapStockPdfRow. Constraints are checked at
            ''' this point, so a duplicate or missing qExtCode, or any empty required column, is
            ''' rejected and the row is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position through ItemArray, so the argument order must match
            ''' the column order created in InitClass. For example, calling this with
            ''' ("X1","L1","PDF",Today,"u1") and then again with "X1" builds the second row, but
            ''' Rows.Add rejects it under the unique constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCTMMapStockPdfRow(ByVal qExtCode As String, ByVal qLocalCode As String, ByVal SourceType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCTMMapStockPdfRow
                Dim rowFoCTMMapStockPdfRow As FoCTMMapStockPdfRow = CType(Me.NewRow,FoCTMMapStockPdfRow)
                Dim columnValuesArray() As Object = New Object() {qExtCode, qLocalCode, SourceType, KeyInDate, KeyInBy}
                rowFoCTMMapStockPdfRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFoCTMMapStockPdfRow)
                Return rowFoCTMMapStockPdfRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqExtCode(ByVal qExtCode As String) As FoCTMMapStockPdfRow
                ' Rows.Find works only because InitClass declares qExtCode as the primary key. It
                ' returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qExtCode}),FoCTMMapStockPdfRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema into it. InitVars then rebinds the cached fields, so the clone's
                ' accessors refer to the columns the clone actually holds rather than other column
                ' objects.
                Dim cln As FoCTMMapStockPdfDataTable = CType(MyBase.Clone,FoCTMMapStockPdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy produce this typed class instead of a plain
                ' DataTable.
                Return New FoCTMMapStockPdfDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name. A name that is absent yields Nothing for that
                ' field rather than an exception, so renaming a column in InitClass also requires
                ' changing these lookups.
                Me.columnqExtCode = MyBase.Columns("qExtCode")
                Me.columnqLocalCode = MyBase.Columns("qLocalCode")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets the ItemArray positions used by
                ' the value-based AddFoCTMMapStockPdfRow.
                Me.columnqExtCode = New DataColumn("qExtCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExtCode)
                Me.columnqLocalCode = New DataColumn("qLocalCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLocalCode)
                Me.columnSourceType = New DataColumn("SourceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The true argument marks this unique constraint as the table's primary key, which
                ' Rows.Find in FindByqExtCode requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqExtCode}, true))
                ' qExtCode must be non-null, unique and at most 50 characters long. The other
                ' required columns enforce non-null, and the string ones the same 50-character
                ' limit.
                Me.columnqExtCode.AllowDBNull = false
                Me.columnqExtCode.Unique = true
                Me.columnqExtCode.MaxLength = 50
                Me.columnqLocalCode.AllowDBNull = false
                Me.columnqLocalCode.MaxLength = 50
                Me.columnSourceType.AllowDBNull = false
                Me.columnSourceType.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCTMMapStockPdfRow() As FoCTMMapStockPdfRow
                ' NewRow creates the row through NewRowFromBuilder, so the cast succeeds. The row
                ' stays detached until it is passed to AddFoCTMMapStockPdfRow.
                Return CType(Me.NewRow,FoCTMMapStockPdfRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Hook the base NewRow uses to build rows, so every row in this table is a
                ' FoCTMMapStockPdfRow.
                Return New FoCTMMapStockPdfRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(FoCTMMapStockPdfRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs first. The typed event is raised only when at least one
                ' handler is attached, which avoids building the event argument for nobody.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCTMMapStockPdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowChanged(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs during the change, before it is committed, and forwards the same
                ' DataRowAction to typed handlers.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCTMMapStockPdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowChanging(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed here is already in the deleted state, so handlers reading its
                ' current values would fail.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCTMMapStockPdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowDeleted(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the row is marked deleted, while its values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCTMMapStockPdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCTMMapStockPdfRowDeleting(Me, New FoCTMMapStockPdfRowChangeEvent(CType(e.Row,FoCTMMapStockPdfRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMMapStockPdfRow(ByVal row As FoCTMMapStockPdfRow)
                ' Removes the row from the collection at once, unlike row.Delete, so no
                ' deleted-state row is left behind for later change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type for this table: a sequence of wildcard elements plus
                ' two fixed attributes naming the DataSet namespace and the table type. The
                ' DataSet's own schema is added to the schema set only if an identical copy is not
                ' already there.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This DsProGenFo instance is created only to read its namespace and serializable
                ' schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more XML Schema
                ' elements, which XmlSchemaAny treats as unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required at least once. MaxOccurs keeps its default of
                ' 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCTMMapStockPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When schemas for the target namespace already exist, each one is compared byte
                ' for byte with the DataSet schema. Returning early on a match avoids adding a
                ' duplicate schema for the same namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate schema,
                            ' so bytes from a longer earlier schema cannot linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' comparison runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step and stops at the first unequal
                                ' byte or at the end of s1. For example, with two 120-byte schemas
                                ' that are equal throughout, Position reaches 120 and the schemas
                                ' match. If they differ at byte 40, Position stops at 40 and the
                                ' next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, including the early Return on a
                        ' match, so both streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no existing schema matched
                ' byte for byte.
                xs.Add(dsSchema)
                ' The same complex type is returned whether or not the schema was added.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionMstHst_OverviewDataTable
            Inherits TypedTableBase(Of LorvoVexPositionMstHst_OverviewRow)
            
            ''' <summary>
            ''' Cached column references, each returned by its matching read-only property. The
            ''' constructors below assign none of them directly: New() and the deserialization
            ''' constructor leave this to InitClass and InitVars, and New(table) leaves them unset.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnUnrealisedGainsStockPerc As DataColumn
            
            Private columnMarketValuePerc As DataColumn
            
            Private columnAvgCost As DataColumn
            
            ''' <summary>
            ''' Names the table LorvoVexPositionMstHst_Overview, and calls InitClass inside
            ''' BeginInit and EndInit so the table's setup runs as one initialization batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPositionMstHst_Overview"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies case sensitivity, locale and namespace only where they differ from the source
            ''' table's DataSet. The source table must belong to a DataSet, and no columns are added
            ''' here.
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
            ''' The base restores columns and rows from the serialized stream before InitVars runs,
            ''' so InitVars can find the columns it binds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field without consulting Columns, so it reflects whatever was
            ''' last stored by InitClass or InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this reads only the cached field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored column object, so callers can use it for indexed row access
            ''' without a name lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Nothing if this table was created through New(table) and no later step bound
            ''' the field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockPercColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStockPerc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValuePercColumn() As DataColumn
                Get
                    Return Me.columnMarketValuePerc
                End Get
            End Property
            
            ''' <summary>
            ''' Last of the ten accessors. Each one returns the field declared for it at the top of
            ''' the class and performs no lookup of its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostColumn() As DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
