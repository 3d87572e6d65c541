' Strongly typed ADO.NET table classes nested inside the DsProGenBo dataset.
' sp_AccountMovementDataTable builds its eleven columns in InitClass and keeps a reference to each
' in a private field; InitVars later rebinds those fields by column name after cloning or
' deserialization. NewRowFromBuilder makes every row the table creates an sp_AccountMovementRow,
' which is what lets the casts in Item, Newsp_AccountMovementRow and the event overrides work.
' Both GetTypedTableSchema functions describe a table to XML serialization as inline-schema
' content plus a diffgram. They add the dataset's schema to the caller's XmlSchemaSet unless the
' comparison loop finds an equal-length schema for the same target namespace already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table and registers the dataset schema in xs.
            ''' The result is a complex type whose content is any number of XML Schema elements
            ''' followed by at least one diffgram element. It carries two attributes fixed to the
            ''' dataset namespace and this table's class name. xs is changed only when the
            ''' comparison below finds no matching schema for the dataset's target namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema; no tables or rows from it are used.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: zero up to Decimal.MaxValue (unbounded) elements from the XML
                ' Schema namespace, validated laxly, so an inline schema may or may not precede
                ' the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: at least one diffgram element (MinOccurs 1), also lax, so the
                ' table payload is expected in diffgram form.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the dataset's namespace, so a reader can match the payload to this
                ' dataset type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must equal the table class name; renaming the class without
                ' changing it leaves the schema naming a type that no longer exists.
                attribute2.FixedValue = "pGetCurrentEquityHoldingByFIFODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already has schemas for this target namespace, they are compared byte
                ' by byte with the dataset schema before deciding whether to add it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema, written once; s2 is reused for each candidate
                    ' schema in the set.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncate the reused buffer so bytes from a longer earlier candidate
                            ' cannot linger after a shorter one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different serialized length are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their end, so both are
                                ' rewound before the comparison reads them.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per test and stops when s1 is
                                ' exhausted or a pair differs. For example, two 5-byte schemas
                                ' that differ at the second byte stop with s1.Position = 2, which
                                ' is not 5, so no match is taken.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1 at its end is treated as a match: the schema is
                                ' already registered and the type is returned without calling
                                ' xs.Add.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside Try still runs the Finally block, so
                                    ' both buffers are closed on this early exit as well.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path (match found, loop finished, or an exception
                        ' from Write) and closes both memory streams.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched; the dataset
                ' schema is added so the set can resolve the returned type.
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
            ''' Each column field is assigned twice over a table's life: InitClass creates the
            ''' column, and InitVars looks it up again by name. The typed accessors read only these
            ''' fields, so they return Nothing until one of those two methods has run.
            ''' </summary>
            Private columnGLCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StartBal, TotDebit, TotCredit, EndBal and TotMov are the five Decimal columns; every
            ''' other column here is a String.
            ''' </summary>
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
            ''' Creates an empty table with its full column set. TableName is set before InitClass,
            ''' and BeginInit/EndInit bracket the column setup so the table treats it as one
            ''' initialization.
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
            ''' Copies table-level settings from an existing table but no columns and no rows. It
            ''' reads table.DataSet, so the source table must belong to a dataset; if it does not, a
            ''' NullReferenceException is thrown.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. When the values agree, this table keeps following
                ' whatever dataset it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, e.g. "en-US" against "en-US",
                ' rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns and rows from info. InitClass
            ''' is not run, so InitVars must rebind the column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached GLCode column, the String key limited to 30 characters and
            ''' read-only once a row is in the table.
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
            ''' Counts entries in Rows, which in ADO.NET includes rows marked Deleted until
            ''' AcceptChanges removes them.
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
            ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count-1
            ''' throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountMovementRow
                Get
                    Return CType(Me.Rows(index),sp_AccountMovementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow* overrides below, after the base
            ''' DataTable events have fired.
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
            ''' Adds a row that must come from this table's NewRow or Newsp_AccountMovementRow; a
            ''' row that belongs to another table is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The argument order must match the column
            ''' order created in InitClass, because the values are assigned positionally through
            ''' ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountMovementRow(ByVal GLCode As String, ByVal StartBal As Decimal, ByVal TotDebit As Decimal, ByVal TotCredit As Decimal, ByVal EndBal As Decimal, ByVal TotMov As Decimal, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal GLDescription As String, ByVal qRptGrp1ID As String, ByVal AssetCodeDescription As String) As sp_AccountMovementRow
                Dim rowsp_AccountMovementRow As sp_AccountMovementRow = CType(Me.NewRow,sp_AccountMovementRow)
                Dim columnValuesArray() As Object = New Object() {GLCode, StartBal, TotDebit, TotCredit, EndBal, TotMov, ShortGL, qAssetAccType, GLDescription, qRptGrp1ID, AssetCodeDescription}
                ' Values are set while the row is still detached. This is why the read-only
                ' columns can be filled here: ReadOnly only blocks edits once the row is in the
                ' table. A value longer than a column's MaxLength throws here; for example, a
                ' 7-character ShortGL exceeds its limit of 6.
                rowsp_AccountMovementRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing/changed events with action Add; if Rows.Add
                ' throws, the caller gets no row back.
                Me.Rows.Add(rowsp_AccountMovementRow)
                Return rowsp_AccountMovementRow
            End Function
            
            ''' <summary>
            ''' The base Clone produces the new table through CreateInstance. InitVars then repoints
            ''' the clone's cached fields at the clone's own columns by name, so accessors on the
            ''' clone never return the original table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_AccountMovementDataTable = CType(MyBase.Clone,sp_AccountMovementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base class an instance of the typed table when it needs a fresh copy, for
            ''' example during Clone, instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_AccountMovementDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name from the existing Columns collection. A name not
            ''' found leaves that field Nothing, so column names here must stay in step with
            ''' InitClass.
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
            ''' Creates the eleven columns in a fixed order that defines ItemArray positions.
            ''' Changing the order breaks the positional array in Addsp_AccountMovementRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column is mapped as an XML element and given no namespace of its own.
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
                ' Nine of the eleven columns are read-only; GLDescription and qRptGrp1ID are the
                ' only editable ones. MaxLength limits apply only to the String columns; the
                ' Decimal columns have none.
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
            ''' Returns a new detached row with this table's schema; it is not in Rows until passed
            ''' to Addsp_AccountMovementRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountMovementRow() As sp_AccountMovementRow
                Return CType(Me.NewRow,sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow; supplying the typed row class here is what makes every cast to
            ''' sp_AccountMovementRow in this table succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_AccountMovementRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so rows it builds internally, such as
            ''' during loading, also use it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' Base handlers run first. The typed event arguments are built only when at least one
            ''' handler is attached, and they pair the cast row with the original action.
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
            ''' Same pattern for the pre-change notification, raised before the base table applies
            ''' the change.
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
            ''' Fires after a row is deleted. The row passed is the deleted row itself, so only its
            ''' original-version values can be read from it.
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
            ''' Fires before a deletion takes effect, with the same argument shape as the other
            ''' three events.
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
            ''' Rows.Remove takes the row out of the table completely, unlike Delete, so no Deleted
            ''' state remains for an adapter to act on. The row must belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same construction and deduplication as the other table's GetTypedTableSchema; only
            ''' the fixed tableTypeName differs. The XmlSchemaProviderAttribute on this class names
            ''' this method, so XML serialization calls it to get the table's schema type.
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
                ' Must match this class's name for the same reason as in the other table's schema
                ' method.
                attribute2.FixedValue = "sp_AccountMovementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is already present, an equal-length schema whose comparison
                ' reaches the end prevents a second copy from being added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The buffer is cleared before each candidate is written, as in the
                            ' other table's method.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Same byte loop: it stops at the end of s1 or at the first
                                ' differing pair of bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end counts as already registered; return without
                                ' modifying xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path out of the Try, including the
                        ' early return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No match was found, so the dataset schema is added before the type that depends
                ' on it is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
