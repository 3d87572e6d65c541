' Defines two typed DataTable classes nested in the DsProGenBo DataSet:
' pGetCurrentEquityHoldingByFIFODataTable, which here supplies only its XML schema hook, and
' sp_AccountMovementDataTable, with eleven typed columns of GL codes, balances, debit and credit
' totals and descriptions. For sp_AccountMovementDataTable, the public constructor builds the
' columns through InitClass, while the deserialization constructor and Clone rebind the column
' fields through InitVars. Every row is created through NewRowFromBuilder, so the typed casts in
' Item, Addsp_AccountMovementRow and the change handlers hold. Both GetTypedTableSchema functions
' describe the table as a lax wildcard type and add the DataSet schema to the caller's schema set
' unless their byte comparison matches a schema already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
            
            ''' <summary>
            ''' Builds the schema type that XML serialization uses for this table: a sequence of an
            ''' optional inline XML Schema and one diffgram element, tagged with the DataSet
            ''' namespace and the table type name. As a side effect, it adds the whole DsProGenBo
            ''' schema to xs unless the loop below finds a matching schema already registered under
            ''' the same target namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is fully built before the schema set is touched, so both
                ' return paths hand back the same shape.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema; no data passes through it.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' This wildcard admits zero or more elements from the XML Schema namespace, so an
                ' inline schema may precede the data or be absent; Lax validates them only when a
                ' declaration is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram-namespace
                ' element must follow the optional schema.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixed value: a document that states a different namespace for this table does
                ' not match the type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' Fixed to the table class name, which lets readers of the schema tell which typed
                ' table the type stands for.
                attribute2.FixedValue = "pGetCurrentEquityHoldingByFIFODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is what gets registered in xs; the complex type above only
                ' refers to it by namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this target namespace is a comparison
                ' needed; otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema once; s2 is reused for each candidate
                    ' in the set.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from an earlier, longer
                            ' candidate from mixing with the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of unequal length are skipped at once; for example, a
                            ' 4,000-byte candidate against a 4,012-byte DataSet schema never
                            ' reaches the byte loop.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because the writes left them positioned
                                ' at their ends.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte per pass and stops at the first
                                ' unequal pair or when s1 is exhausted; the loop body is empty
                                ' because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reaches the end of s1, the method returns without
                                ' calling xs.Add, so the set does not receive a second copy of
                                ' these definitions.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on both the early return and any exception from
                        ' Write, so the two memory streams are closed on every path out of the
                        ' Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no candidate matched; the
                ' DataSet schema is registered and the type returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AccountMovementDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccountMovementRow)
            
            ''' <summary>
            ''' Backing fields for the eleven columns. InitClass creates them for a new table, and
            ''' InitVars re-reads them by name after deserialization or Clone; until one of those
            ''' runs, they are Nothing.
            ''' </summary>
            Private columnGLCode As Global.System.Data.DataColumn
            
            Private columnStartBal As Global.System.Data.DataColumn
            
            Private columnTotDebit As Global.System.Data.DataColumn
            
            Private columnTotCredit As Global.System.Data.DataColumn
            
            Private columnEndBal As Global.System.Data.DataColumn
            
            Private columnTotMov As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ShortGL allows at most 6 characters and qAssetAccType at most 3, so a 7-character
            ''' ShortGL is rejected when assigned.
            ''' </summary>
            Private columnShortGL As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' GLDescription and qRptGrp1ID are the only two of the eleven columns that InitClass
            ''' does not mark ReadOnly.
            ''' </summary>
            Private columnGLDescription As Global.System.Data.DataColumn
            
            Private columnqRptGrp1ID As Global.System.Data.DataColumn
            
            Private columnAssetCodeDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named sp_AccountMovement with its full column set; wrapping
            ''' InitClass in BeginInit and EndInit defers initialization work until all columns
            ''' exist.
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
            ''' Copies table-level settings from an existing table without adding columns or calling
            ''' InitVars, so the column fields remain Nothing here. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the source table's DataSet, leaving
            ''' inherited values inherited; table.DataSet must not be Nothing, or the comparisons
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then points the typed fields at those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars; this and the following column
            ''' properties let callers address columns without repeating name strings.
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
            ''' Same value as Rows.Count; Browsable(false) keeps it out of property grids and
            ''' designers.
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
            ''' Indexes into Rows, so an index below zero or at or past Count throws. The cast
            ''' succeeds because NewRowFromBuilder makes every row an sp_AccountMovementRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountMovementRow
                Get
                    Return CType(Me.Rows(index),sp_AccountMovementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the On* overrides below, each after the base
            ''' handler has run, and only when at least one handler is attached.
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
            ''' The row must come from this table's NewRow and not already be in a collection;
            ''' DataRowCollection.Add throws otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, returning it for further use. The array
            ''' order must match the column order in InitClass; for example, StartBal 100, TotDebit
            ''' 40 and TotCredit 15 land in positions 1 to 3. String lengths are checked against
            ''' MaxLength as the values are set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountMovementRow(ByVal GLCode As String, ByVal StartBal As Decimal, ByVal TotDebit As Decimal, ByVal TotCredit As Decimal, ByVal EndBal As Decimal, ByVal TotMov As Decimal, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal GLDescription As String, ByVal qRptGrp1ID As String, ByVal AssetCodeDescription As String) As sp_AccountMovementRow
                Dim rowsp_AccountMovementRow As sp_AccountMovementRow = CType(Me.NewRow,sp_AccountMovementRow)
                Dim columnValuesArray() As Object = New Object() {GLCode, StartBal, TotDebit, TotCredit, EndBal, TotMov, ShortGL, qAssetAccType, GLDescription, qRptGrp1ID, AssetCodeDescription}
                ' Assigning the whole ItemArray sets all eleven columns in one step, in column
                ' order.
                rowsp_AccountMovementRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccountMovementRow)
                Return rowsp_AccountMovementRow
            End Function
            
            ''' <summary>
            ''' The base Clone produces its copy through CreateInstance, so the cast to this type
            ''' holds; InitVars then re-reads the columns by name so the clone's fields refer to its
            ''' own columns rather than to this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_AccountMovementDataTable = CType(MyBase.Clone,sp_AccountMovementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base operations that need a new table of the same kind, such as Clone, call this to
            ''' get the typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_AccountMovementDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name, so these strings must match the names used in
            ''' InitClass; a missing name leaves its field Nothing.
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
            ''' Adds the columns in a fixed order that defines ItemArray positions, with two string
            ''' columns, then four Decimal columns, then five string columns, and then sets the
            ''' read-only and length rules.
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
                ' GLCode is limited to 30 characters and made read-only, like the Decimal totals
                ' below; GLDescription, limited to 100, and qRptGrp1ID, limited to 10, stay
                ' writable.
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
            ''' Returns a detached row with this table's columns; it joins the table only through
            ''' Addsp_AccountMovementRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountMovementRow() As sp_AccountMovementRow
                Return CType(Me.NewRow,sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this override, which is why every row in the table is the typed
            ''' sp_AccountMovementRow and every CType to that type in this class holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_AccountMovementRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so its row handling matches the rows
            ''' made above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, then the typed event is raised with the same row and
            ''' action; the field check skips building the event argument when nobody has
            ''' subscribed.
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
            ''' Raised before a change is committed, with the same ordering as OnRowChanged: base
            ''' handler first, then the typed event.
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
            ''' The row passed here has already been deleted, so handlers should read its original
            ''' version rather than its current values.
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
            ''' Fires before deletion completes, so handlers still see the row's current values.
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
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no deletion remains pending for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction as the function on the equity holding table, differing only
            ''' in tableTypeName; the XmlSchemaProviderAttribute on this class names this function
            ''' as its schema source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' As above, the throwaway DataSet exists only to supply the namespace and the
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram-namespace element is required after the optional inline
                ' schema.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccountMovementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already has schemas under the DataSet's
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncated for each candidate so earlier, longer output cannot remain
                            ' past the new end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different length are passed over without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Steps through both streams in lockstep until a pair of bytes
                                ' differs or s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 returns the type and leaves xs unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on the early return, the normal path and any
                        ' exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No candidate matched, or the namespace was absent, so the DataSet schema is
                ' added to the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
