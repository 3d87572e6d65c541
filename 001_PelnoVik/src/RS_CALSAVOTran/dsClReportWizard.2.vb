' Defines two strongly typed DataTable classes inside a DataSet: one holds report-wizard template
' listings (name, title, type, description), and one holds attribute values per stock and fund
' under a four-column unique key. Each table builds its columns in InitClass, produces typed rows
' through NewRowFromBuilder and GetRowType, and re-raises the base row events as typed events when
' a handler is attached. The attribute table wires its column fields in two ways: the public
' constructor runs InitClass, while the deserialization constructor and Clone look the columns up
' by name through InitVars. GetTypedTableSchema supplies the XML schema for serialization and adds
' the DataSet's schema to the caller's schema set unless its byte comparison finds a matching
' schema already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsClReportWizard
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptWizardTemplateSaveGetListRow)
            
            ''' <summary>
            ''' Creates the template table's four string columns in a fixed order: vaRptName,
            ''' vaRptTitle, qRptType, vaDesc. That order fixes their ItemArray positions. No key and
            ''' no AllowDBNull restriction is set, so any of these columns may hold DBNull and
            ''' duplicate rows are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnvaRptName = New Global.System.Data.DataColumn("vaRptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaRptName)
                Me.columnvaRptTitle = New Global.System.Data.DataColumn("vaRptTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaRptTitle)
                Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnvaDesc = New Global.System.Data.DataColumn("vaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                ' MaxLength is enforced when a value is assigned, so a longer string raises an
                ' exception instead of being truncated. For example, a 51-character report name is
                ' rejected by the 50 limit, and a 16-character qRptType is rejected by the 15
                ' limit.
                Me.columnvaRptName.MaxLength = 50
                Me.columnvaRptTitle.MaxLength = 200
                Me.columnqRptType.MaxLength = 15
                Me.columnvaDesc.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries the column defaults. It joins the table only
            ''' once it is passed to Rows.Add. The cast succeeds because NewRow builds every row
            ''' through NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORptWizardTemplateSaveGetListRow() As paaDORDAVIORptWizardTemplateSaveGetListRow
                Return CType(Me.NewRow,paaDORDAVIORptWizardTemplateSaveGetListRow)
            End Function
            
            ''' <summary>
            ''' The DataTable calls this for every row it creates, including rows loaded from data.
            ''' This is why every row in Rows can be cast to the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIORptWizardTemplateSaveGetListRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so that arrays and collections of rows
            ''' are created with that element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIORptWizardTemplateSaveGetListRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so that DataSet-level processing is complete before
            ''' listeners see the row. The check on the event's backing field skips allocating the
            ''' typed event arguments when nobody has subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowChanged(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed. An exception thrown by a handler propagates
            ''' to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowChanging(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is marked Deleted, so handlers can no longer read its
            ''' current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowDeleted(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row can still be read, so this is the place to inspect the values
            ''' of a row that is about to go away.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORptWizardTemplateSaveGetListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptWizardTemplateSaveGetListRowDeleting(Me, New paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent(CType(e.Row,paaDORDAVIORptWizardTemplateSaveGetListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no pending delete remains for later change tracking. Use the row's
            ''' Delete method when the delete must be recorded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORptWizardTemplateSaveGetListRow(ByVal row As paaDORDAVIORptWizardTemplateSaveGetListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for serialization. The type is
            ''' a sequence of any number of XML Schema elements followed by exactly one diffgram
            ''' element, plus two fixed attributes naming the DataSet namespace and this table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsClReportWizard = New dsClReportWizard()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Lax processing validates the content when a matching schema is known and skips
                ' validation otherwise.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so zero or
                ' more schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A MinOccurs of 1 makes the diffgram element required in the serialized table.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means any instance document must carry exactly this namespace and
                ' table type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORptWizardTemplateSaveGetListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set is searched only when it already holds schemas for the DataSet's target
                ' namespace. Otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema in the
                        ' set is then written into s2, which SetLength(0) empties before every
                        ' reuse.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates of a
                            ' different size. The byte loop runs only when the sizes match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per iteration. The loop
                                ' stops at the end of s1 or at the first pair of bytes that
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. For example, with two
                                ' equal 3-byte streams, three reads move the position to 3, which
                                ' equals Length, so the type is returned without adding a second
                                ' copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
                ' schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIORptAttributeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptAttributeCalsavoRow)
            
            ''' <summary>
            ''' Cached references to the attribute table's seven columns. They are assigned by
            ''' InitClass or InitVars and stay Nothing until one of those has run.
            ''' </summary>
            Private columnqRptAttGrp As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnAttribute As Global.System.Data.DataColumn
            
            Private columnValue As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName before InitClass creates the columns. BeginInit and EndInit bracket
            ''' the column and constraint setup so it is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptAttributeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table-level settings of an existing table but creates no columns.
            ''' table.DataSet must not be Nothing, because every comparison below reads from it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The setting is copied only when it differs from the owning DataSet's. A matching
                ' value is left unset so that the table keeps following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, so two cultures with the same
                ' name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they match the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from serialized data. InitVars then binds
            ''' the cached fields to those columns by name, because InitClass does not run on this
            ''' path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, which is Nothing if neither InitClass nor InitVars has
            ''' run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptAttGrpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptAttGrp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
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
            Public ReadOnly Property AttributeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAttribute
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValue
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
            
            ''' <summary>
            ''' Count is the number of rows in Rows, including rows marked Deleted. Browsable(false)
            ''' hides it from property grids.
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
            ''' Casts the row at the given position. An index outside 0 to Count-1 makes Rows throw.
            ''' The cast succeeds because every row is created through NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptAttributeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptAttributeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry the typed row and the DataRowAction. They mirror the
            ''' table's untyped RowChanging, RowChanged, RowDeleting and RowDeleted notifications.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowChanging As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowChanged As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowDeleting As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeCalsavoRowDeleted As aaDORDAVIORptAttributeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table, for example through
            ''' NewaaDORDAVIORptAttributeCalsavoRow. Adding it raises an exception if a required
            ''' column is DBNull or if its key duplicates an existing row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptAttributeCalsavoRow(ByVal row As aaDORDAVIORptAttributeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptAttributeCalsavoRow(ByVal qRptAttGrp As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Attribute As String, ByVal Value As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORptAttributeCalsavoRow
                Dim rowaaDORDAVIORptAttributeCalsavoRow As aaDORDAVIORptAttributeCalsavoRow = CType(Me.NewRow,aaDORDAVIORptAttributeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRptAttGrp, qStockCode, qFundCode, Attribute, Value, KeyInDate, KeyInBy}
                rowaaDORDAVIORptAttributeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptAttributeCalsavoRow)
                Return rowaaDORDAVIORptAttributeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key. The four values must be given in key
            ''' order, and Nothing is returned when no row matches. String matching follows the
            ''' table's CaseSensitive setting, so with it off, "colour" finds a row stored as
            ''' "Colour".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptAttGrpqStockCodeqFundCodeAttribute(ByVal qRptAttGrp As String, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Attribute As String) As aaDORDAVIORptAttributeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qRptAttGrp, qStockCode, qFundCode, Attribute}),aaDORDAVIORptAttributeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and it builds the new instance
            ''' through CreateInstance. InitVars then points the clone's cached fields at the
            ''' columns the clone actually holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIORptAttributeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORptAttributeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Clone uses this to create a typed instance, so the clone is an
                ' aaDORDAVIORptAttributeCalsavoDataTable and the CType in Clone succeeds.
                Return New aaDORDAVIORptAttributeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Finds each column by the exact name used in InitClass. A renamed column in one place
            ''' but not the other leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptAttGrp = MyBase.Columns("qRptAttGrp")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the ItemArray positions used by
                ' AddaaDORDAVIORptAttributeCalsavoRow. Reordering them would silently shift values into the
                ' wrong columns.
                Me.columnqRptAttGrp = New Global.System.Data.DataColumn("qRptAttGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptAttGrp)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAttribute = New Global.System.Data.DataColumn("Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValue)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument makes these four columns the table's primary key, which
                ' is what Find relies on. Adding or changing a row so that it repeats an existing
                ' group, stock, fund and attribute combination raises a constraint violation.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptAttGrp, Me.columnqStockCode, Me.columnqFundCode, Me.columnAttribute}, true))
                ' All seven columns reject DBNull. A row whose string columns are still at their
                ' DBNull default cannot be added until they are filled.
                Me.columnqRptAttGrp.AllowDBNull = false
                Me.columnqRptAttGrp.MaxLength = 25
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 25
                Me.columnValue.AllowDBNull = false
                Me.columnValue.MaxLength = 150
                ' KeyInDate gets no MaxLength because length limits apply only to string columns.
                ' The other limits reject longer text, for example a 151-character Value.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose columns hold their defaults (DBNull). Every column must
            ''' be set before Rows.Add, or the add is rejected by the AllowDBNull rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptAttributeCalsavoRow() As aaDORDAVIORptAttributeCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIORptAttributeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the attribute table creates passes through here, so the casts in Item
                ' and the Find method are valid.
                Return New aaDORDAVIORptAttributeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIORptAttributeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base processing runs first, then the typed Changed event is raised only when a
            ''' handler is attached, which avoids building the event arguments for nobody.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptAttributeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptAttributeCalsavoRowChanged(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed. An exception thrown by a typed handler reaches
            ''' the code that is changing the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptAttributeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptAttributeCalsavoRowChanging(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
