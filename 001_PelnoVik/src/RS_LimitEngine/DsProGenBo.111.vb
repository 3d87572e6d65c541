' Defines two typed tables nested in the DsProGenBo DataSet. sp_AccountMovementDataTable holds
' eleven columns: GL codes, descriptions and group identifiers as strings, and balances and debit,
' credit and movement totals as decimals. It exposes each column through a cached field and gives
' typed row creation, add, remove and change events layered over the base DataTable. Both table
' classes provide an XML schema provider that describes a DataSet diffgram payload and registers
' the DataSet's schema in the caller's schema set unless a byte comparison finds a matching copy
' already there. A new table builds its columns inside BeginInit/InitClass/EndInit, while
' deserialization and Clone instead run InitVars to rebind the fields to columns that already
' exist.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table. The type declares
        ''' two wildcard particles and two fixed attributes, and the DataSet's own schema is merged
        ''' into xs when needed. The same type object is returned whether or not xs was changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies only its Namespace and its serializable
            ' schema; none of its tables or rows are used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace with
            ' lax validation, which leaves room for an inline schema ahead of the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" attribute ties the type to the DataSet's namespace, so a
            ' reader can find the matching schema in xs.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed "tableTypeName" attribute records which typed table class the payload
            ' belongs to.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetCurrentEquityHoldingByFIFODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas under this target namespace, each one is serialized
            ' and compared with dsSchema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written to s1 once, outside the loop, because it stays the same
                    ' for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written, so bytes from the
                        ' previous candidate cannot leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading them. For
                        ' example, a 4000-byte candidate is never compared byte by byte against a
                        ' 4100-byte dsSchema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, in step. The loop stops when
                            ' s1 reaches its end or when a pair of bytes read differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' early and leaves xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on every exit, including the early Return inside the
                    ' loop, so both memory streams are closed each time.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema under the target namespace or when no candidate passed
            ' the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class sp_AccountMovementDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_AccountMovementRow)
        
        ''' <summary>
        ''' These column fields are Nothing until InitClass or InitVars assigns them; the Column
        ''' properties below simply return them.
        ''' </summary>
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnStartBal As Global.System.Data.DataColumn
        
        Private columnTotDebit As Global.System.Data.DataColumn
        
        Private columnTotCredit As Global.System.Data.DataColumn
        
        Private columnEndBal As Global.System.Data.DataColumn
        
        Private columnTotMov As Global.System.Data.DataColumn
        
        Private columnShortGL As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnGLDescription As Global.System.Data.DataColumn
        
        Private columnqRptGrp1ID As Global.System.Data.DataColumn
        
        Private columnAssetCodeDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table named "sp_AccountMovement". The columns are built between
        ''' BeginInit and EndInit, so column setup finishes as one initialization block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_AccountMovement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns or rows.
        ''' The code reads table.DataSet, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. Otherwise the new table keeps its own defaults for them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not by object
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base constructor restores the columns from info, and
        ''' InitVars then binds the cached fields to them by name, because InitClass is not run on
        ''' this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn cached by InitClass or InitVars, for use in
        ''' expressions, sorting or direct column access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotMov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrp1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptGrp1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AssetCodeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetCodeDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' Browsable(false) hides it from designer property grids.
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
        ''' The cast works because NewRowFromBuilder makes every row of this table an
        ''' sp_AccountMovementRow. An index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountMovementRow
            Get
                Return CType(Me.Rows(index),sp_AccountMovementRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow* overrides below, each after the matching
        ''' base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccountMovementRowChanging As sp_AccountMovementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccountMovementRowChanged As sp_AccountMovementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccountMovementRowDeleting As sp_AccountMovementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_AccountMovementRowDeleted As sp_AccountMovementRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row made by this table, normally through
        ''' Newsp_AccountMovementRow. Adding a row that already belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The arguments are placed into ItemArray by position, so their order must match the
        ''' column order in InitClass. For example, GLCode goes to column 0, StartBal to column 1
        ''' and AssetCodeDescription to column 10. Reordering the columns would silently store
        ''' values in the wrong fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_AccountMovementRow( _
                    ByVal GLCode As String,  _
                    ByVal StartBal As Decimal,  _
                    ByVal TotDebit As Decimal,  _
                    ByVal TotCredit As Decimal,  _
                    ByVal EndBal As Decimal,  _
                    ByVal TotMov As Decimal,  _
                    ByVal ShortGL As String,  _
                    ByVal qAssetAccType As String,  _
                    ByVal GLDescription As String,  _
                    ByVal qRptGrp1ID As String,  _
                    ByVal AssetCodeDescription As String) As sp_AccountMovementRow
            Dim rowsp_AccountMovementRow As sp_AccountMovementRow = CType(Me.NewRow,sp_AccountMovementRow)
            Dim columnValuesArray() As Object = New Object() {GLCode, StartBal, TotDebit, TotCredit, EndBal, TotMov, ShortGL, qAssetAccType, GLDescription, qRptGrp1ID, AssetCodeDescription}
            ' Assigning ItemArray converts each value to its column type and checks MaxLength. A
            ' ShortGL string longer than 6 characters throws here, before the row is added.
            rowsp_AccountMovementRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_AccountMovementRow)
            Return rowsp_AccountMovementRow
        End Function
        
        ''' <summary>
        ''' After the base Clone builds the copy, InitVars re-reads every cached field by name from
        ''' the clone's own Columns. This keeps the clone's accessors from pointing at columns that
        ''' are not in the clone's collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_AccountMovementDataTable = CType(MyBase.Clone,sp_AccountMovementDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh table of the same type, for example
        ''' during Clone. The new instance runs the public constructor and so InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_AccountMovementDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing collection. A name that is missing leaves
        ''' its field Nothing, because the indexer returns Nothing for an unknown name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnStartBal = MyBase.Columns("StartBal")
            Me.columnTotDebit = MyBase.Columns("TotDebit")
            Me.columnTotCredit = MyBase.Columns("TotCredit")
            Me.columnEndBal = MyBase.Columns("EndBal")
            Me.columnTotMov = MyBase.Columns("TotMov")
            Me.columnShortGL = MyBase.Columns("ShortGL")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnGLDescription = MyBase.Columns("GLDescription")
            Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
            Me.columnAssetCodeDescription = MyBase.Columns("AssetCodeDescription")
        End Sub
        
        ''' <summary>
        ''' Creates the eleven columns in a fixed order, which sets the positions used by ItemArray,
        ''' and then applies their constraints. Every column maps to an XML element and has no
        ''' expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnStartBal = New Global.System.Data.DataColumn("StartBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartBal)
            Me.columnTotDebit = New Global.System.Data.DataColumn("TotDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotDebit)
            Me.columnTotCredit = New Global.System.Data.DataColumn("TotCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCredit)
            Me.columnEndBal = New Global.System.Data.DataColumn("EndBal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndBal)
            Me.columnTotMov = New Global.System.Data.DataColumn("TotMov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotMov)
            Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnGLDescription = New Global.System.Data.DataColumn("GLDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLDescription)
            Me.columnqRptGrp1ID = New Global.System.Data.DataColumn("qRptGrp1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp1ID)
            Me.columnAssetCodeDescription = New Global.System.Data.DataColumn("AssetCodeDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetCodeDescription)
            ' Once a row is in the table, assigning a ReadOnly column throws. Nine of the eleven
            ' columns are marked ReadOnly here.
            Me.columnGLCode.ReadOnly = true
            Me.columnGLCode.MaxLength = 30
            Me.columnStartBal.ReadOnly = true
            Me.columnTotDebit.ReadOnly = true
            Me.columnTotCredit.ReadOnly = true
            Me.columnEndBal.ReadOnly = true
            Me.columnTotMov.ReadOnly = true
            Me.columnShortGL.ReadOnly = true
            Me.columnShortGL.MaxLength = 6
            Me.columnqAssetAccType.ReadOnly = true
            Me.columnqAssetAccType.MaxLength = 3
            ' GLDescription and qRptGrp1ID are the only columns left writable; they are still
            ' capped at 100 and 10 characters.
            Me.columnGLDescription.MaxLength = 100
            Me.columnqRptGrp1ID.MaxLength = 10
            Me.columnAssetCodeDescription.ReadOnly = true
            Me.columnAssetCodeDescription.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with the table's schema. It becomes part of Rows only after
        ''' it is passed to Addsp_AccountMovementRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_AccountMovementRow() As sp_AccountMovementRow
            Return CType(Me.NewRow,sp_AccountMovementRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow path calls this, so every row this table creates is an
        ''' sp_AccountMovementRow. The casts in Item, the Add overloads and the event handlers
        ''' depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_AccountMovementRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, which the base DataTable uses when
        ''' handling rows of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_AccountMovementRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first and then raises the typed event. The event carries the row,
        ''' cast to the typed class, and the change action. The backing-field check avoids building
        ''' event arguments when nothing is subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_AccountMovementRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_AccountMovementRowChanged(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed to the row, after the base class has run its own
        ''' changing logic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_AccountMovementRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_AccountMovementRowChanging(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row has been marked Deleted, so reading its current values
        ''' from a handler throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_AccountMovementRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_AccountMovementRowDeleted(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still intact, so handlers can still read its values before the
        ''' deletion goes ahead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_AccountMovementRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_AccountMovementRowDeleting(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. The Deleting and Deleted
        ''' events fire, but no pending deletion remains for a later update to see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same schema procedure as the pGetCurrentEquityHoldingByFIFODataTable
        ''' provider. Only the tableTypeName fixed value differs.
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
            ' This value must match this class's name so that readers of the schema resolve the
            ' payload to this table type.
            attribute2.FixedValue = "sp_AccountMovementDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Without this check, repeated calls would add another copy of the DataSet schema to
            ' xs for every table that is serialized.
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
                            
                            ' The streams are read in step, so after the loop ends both sit at the
                            ' same offset, either past the last byte or just after the first pair
                            ' that differed.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' The DataSet schema is added only when no earlier candidate ended the method early.
            ' Later calls then find it under its target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
