' Defines typed DataTable classes nested in the DsProGenBo DataSet.
' pGetCurrentEquityHoldingByFIFODataTable contributes only its XML schema provider here.
' sp_AccountMovementDataTable is a full typed table with eleven columns. Its column fields are
' filled by InitClass for a fresh table, or by InitVars after deserialization or Clone; the typed
' accessors, Add/Remove helpers and row events all depend on those fields and wrap the base
' DataTable members. Both GetTypedTableSchema methods add the dataset's schema to a caller's
' XmlSchemaSet only when no byte-identical schema with that target namespace is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
            Inherits TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
            
            ''' <summary>
            ''' Called through the XmlSchemaProvider mechanism when the table's XML schema is
            ''' needed. It returns a complex type that carries an inline XML Schema followed by a
            ''' diffgram, and it registers the whole dataset schema in xs as a side effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Allows zero or more elements from the XML Schema namespace, so an inline schema
                ' may precede the data. Lax processing validates them only where a declaration is
                ' available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Requires the diffgram element that carries the row data. MaxOccurs stays at the
                ' XSD default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the dataset's own namespace lets a reader tie
                ' the payload back to DsProGenBo.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Names the table class so a consumer can map the payload back to this type.
                attribute2.FixedValue = "pGetCurrentEquityHoldingByFIFODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for this target namespace, each one is compared with
                ' dsSchema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once and reused for every comparison in
                        ' the loop below.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write matters. Without it, bytes left over
                            ' from a longer earlier candidate would survive and make the lengths
                            ' differ.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' An equal length is a cheap pre-filter. Only candidates of the same
                            ' size get the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions advance together and stop at the first unequal
                                ' byte or at the end of s1. The loop body is intentionally empty.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the serialized forms match. The
                                ' method returns without adding, so a second call with the same
                                ' set does not register the schema twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path out.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched byte for byte.
                ' For example, the first call on an empty set adds dsSchema here, and a repeat
                ' call then returns early.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_AccountMovementDataTable
            Inherits TypedTableBase(Of sp_AccountMovementRow)
            
            ''' <summary>
            ''' Cached references to the table's eleven columns. InitClass creates them and InitVars
            ''' re-resolves them by name; each *Column property returns them, and they are Nothing
            ''' until one of those two methods has run.
            ''' </summary>
            Private columnGLCode As DataColumn
            
            Private columnStartBal As DataColumn
            
            Private columnTotDebit As DataColumn
            
            Private columnTotCredit As DataColumn
            
            Private columnEndBal As DataColumn
            
            Private columnTotMov As DataColumn
            
            Private columnShortGL As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnGLDescription As DataColumn
            
            Private columnqRptGrp1ID As DataColumn
            
            Private columnAssetCodeDescription As DataColumn
            
            ''' <summary>
            ''' Builds the table schema from scratch: sets the name, then runs InitClass between
            ''' BeginInit and EndInit so the columns are added as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_AccountMovement"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table, but not its columns or rows. A
            ''' setting is copied only when it differs from the owning dataset's value, so matching
            ''' ones stay inherited. table.DataSet must not be Nothing, because it is read on each
            ''' comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than by object
                ' reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path. The base constructor restores the columns from info, so
            ''' InitVars only rebinds the fields by name, and InitClass must not run or the columns
            ''' would be added a second time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Typed shortcut to the column object. Use it for indexing rows or building
            ''' expressions instead of repeating the column name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartBalColumn() As DataColumn
                Get
                    Return Me.columnStartBal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotDebitColumn() As DataColumn
                Get
                    Return Me.columnTotDebit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCreditColumn() As DataColumn
                Get
                    Return Me.columnTotCredit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EndBalColumn() As DataColumn
                Get
                    Return Me.columnEndBal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotMovColumn() As DataColumn
                Get
                    Return Me.columnTotMov
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLDescriptionColumn() As DataColumn
                Get
                    Return Me.columnGLDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetCodeDescriptionColumn() As DataColumn
                Get
                    Return Me.columnAssetCodeDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. It is hidden from designer property grids.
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
            ''' An index outside 0 to Count-1 throws from Rows. The cast holds because
            ''' NewRowFromBuilder makes every row this table creates an sp_AccountMovementRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountMovementRow
                Get
                    Return CType(Me.Rows(index),sp_AccountMovementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the On* overrides below, after the base class
            ''' has processed the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowChanging As sp_AccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowChanged As sp_AccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowDeleting As sp_AccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowDeleted As sp_AccountMovementRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from Newsp_AccountMovementRow on this table. A row already
            ''' belonging to another table is rejected by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. Values are assigned positionally
            ''' through ItemArray, so the argument order must match the column order set in
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountMovementRow(ByVal GLCode As String, ByVal StartBal As Decimal, ByVal TotDebit As Decimal, ByVal TotCredit As Decimal, ByVal EndBal As Decimal, ByVal TotMov As Decimal, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal GLDescription As String, ByVal qRptGrp1ID As String, ByVal AssetCodeDescription As String) As sp_AccountMovementRow
                Dim rowsp_AccountMovementRow As sp_AccountMovementRow = CType(Me.NewRow,sp_AccountMovementRow)
                ' The array order is the column ordinal order. For example, the call
                ' Addsp_AccountMovementRow("A1", 10, 4, 3, 11, 7, ...) puts 10 in StartBal, 4 in
                ' TotDebit and 7 in TotMov. Reordering the columns in InitClass without changing
                ' this array would silently misplace the values.
                Dim columnValuesArray() As Object = New Object() {GLCode, StartBal, TotDebit, TotCredit, EndBal, TotMov, ShortGL, qAssetAccType, GLDescription, qRptGrp1ID, AssetCodeDescription}
                rowsp_AccountMovementRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccountMovementRow)
                Return rowsp_AccountMovementRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance produced by CreateInstance.
            ''' InitVars then points the typed column fields at the clone's own column objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_AccountMovementDataTable = CType(MyBase.Clone,sp_AccountMovementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class produce this typed class for Clone and Copy. Without it, the
            ''' cast in Clone would fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_AccountMovementDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves each column by name from the existing Columns collection. A name that is
            ''' not present leaves its field Nothing, and the matching typed accessors then return
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Order of Columns.Add fixes each column's ordinal, which ItemArray in
            ''' Addsp_AccountMovementRow depends on. Every column uses element mapping, so each
            ''' value is written as a child element in XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnStartBal = New DataColumn("StartBal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartBal)
                Me.columnTotDebit = New DataColumn("TotDebit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotDebit)
                Me.columnTotCredit = New DataColumn("TotCredit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotCredit)
                Me.columnEndBal = New DataColumn("EndBal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndBal)
                Me.columnTotMov = New DataColumn("TotMov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMov)
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnGLDescription = New DataColumn("GLDescription", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLDescription)
                Me.columnqRptGrp1ID = New DataColumn("qRptGrp1ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnAssetCodeDescription = New DataColumn("AssetCodeDescription", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetCodeDescription)
                ' Only GLDescription and qRptGrp1ID are left writable; the other nine columns are
                ' read-only. The MaxLength limits apply to the string columns, so for example a
                ' seven-character ShortGL value is rejected against its limit of 6.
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
                Me.columnGLDescription.MaxLength = 100
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnAssetCodeDescription.ReadOnly = true
                Me.columnAssetCodeDescription.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The new row is detached and not yet in Rows. It is counted and raises events only
            ''' after it is passed to Addsp_AccountMovementRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountMovementRow() As sp_AccountMovementRow
                Return CType(Me.NewRow,sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, which is why every cast of a row from this table
            ''' to sp_AccountMovementRow succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_AccountMovementRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event carries the same row and action
            ''' cast to the row class. The remaining three overrides follow the same order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_AccountMovementRowChanged(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_AccountMovementRowChanging(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_AccountMovementRowDeleted(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_AccountMovementRowDeleting(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection immediately instead of marking it
            ''' Deleted, so no pending deletion is kept as a change for the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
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
                ' The only value that differs from the other schema provider, naming this table's
                ' class for consumers of the XML.
                attribute2.FixedValue = "sp_AccountMovementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The shared dataset schema is the same for both tables. Whichever provider runs
                ' first adds it, and the other then finds a byte-identical match and returns
                ' early.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Reset before each candidate for the same reason as in the other
                            ' provider, so lengths reflect only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The comparison stops at the first difference. Only a full pass
                                ' to the end of s1 counts as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed here whether the method returns early on a match
                        ' or continues on to add the schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the dataset schema when the namespace was absent or no stored schema
                ' matched its serialized bytes.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
