' Defines two typed tables nested in the DsProGenBo DataSet:
' pGetCurrentEquityHoldingByFIFODataTable, which here only provides its XML schema method, and
' sp_AccountMovementDataTable, a full typed table of eleven columns (five Decimal, six String).
' The public constructor runs InitClass to create and constrain the columns. Clone and the
' deserialization constructor instead call InitVars to rebind the cached column fields by name, so
' those fields must always point at the columns actually in the collection. Row changes pass from
' the base DataTable hooks into typed events. Both tables share a schema method that XML
' serialization calls to describe the table and to add the DataSet's schema to the caller's schema
' set if it is not already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Security.Permissions
Imports System.ServiceModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
            Inherits TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table and, as a side
            ''' effect, adds the DataSet's own schema to xs if it is missing. The type is a sequence
            ''' of any number of XML Schema elements followed by one diffgram element. Two fixed
            ''' attributes carry the DataSet namespace and this table's type name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created here only so that its Namespace and its serializable
                ' schema can be read.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs is how XmlSchemaAny means unbounded, so zero or
                ' more schema elements may appear before the data.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and accepts it unvalidated otherwise.
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of one makes the diffgram element required, and MaxOccurs keeps its
                ' default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value is the only part of the method that differs between the two
                ' tables.
                attribute2.FixedValue = "pGetCurrentEquityHoldingByFIFODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when xs already holds schemas for the same
                ' target namespace. Otherwise the code falls through and adds dsSchema directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized into s1 once. Each existing schema is
                        ' then written into s2, and SetLength(0) clears s2 first so bytes from the
                        ' previous candidate cannot linger.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot hold the same text, so only
                            ' equal-length pairs reach the byte loop. For example, a 1200-byte
                            ' candidate against a 1187-byte one is skipped.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until a byte pair differs or s1 is
                                ' exhausted. The body is empty because the condition itself does
                                ' the reading.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the existing schema
                                ' is taken as the same one, and type is returned without adding a
                                ' second copy to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the loop returned early, finished
                        ' without a match, or a Write call threw.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema existed for the namespace or none compared equal.
                ' The DataSet schema is added to xs before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_AccountMovementDataTable
            Inherits TypedTableBase(Of sp_AccountMovementRow)
            
            ''' <summary>
            ''' The column fields cache DataColumn objects so that the typed properties need no name
            ''' lookup. InitClass sets them at construction, and InitVars resets them after Clone or
            ''' deserialization.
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
            ''' Names the table and creates its columns. Column creation is bracketed by BeginInit
            ''' and EndInit, so the table counts as initializing until all eleven columns and their
            ''' constraints are in place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_AccountMovement"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows. The table
            ''' must belong to a DataSet, because table.DataSet is dereferenced in each comparison.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Values it merely inherits are left alone.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture-name strings, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StartBalColumn() As DataColumn
                Get
                    Return Me.columnStartBal
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotDebitColumn() As DataColumn
                Get
                    Return Me.columnTotDebit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCreditColumn() As DataColumn
                Get
                    Return Me.columnTotCredit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EndBalColumn() As DataColumn
                Get
                    Return Me.columnEndBal
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotMovColumn() As DataColumn
                Get
                    Return Me.columnTotMov
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLDescriptionColumn() As DataColumn
                Get
                    Return Me.columnGLDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetCodeDescriptionColumn() As DataColumn
                Get
                    Return Me.columnAssetCodeDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which includes rows marked Deleted until changes are accepted.
            ''' Browsable(false) keeps the property out of designer property lists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) returns row i as the typed row. An out-of-range index
            ''' throws from the Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountMovementRow
                Get
                    Return CType(Me.Rows(index),sp_AccountMovementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. The On* overrides further down
            ''' raise them.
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
            ''' Appends a row that already exists. It should come from Newsp_AccountMovementRow on
            ''' this table, since Rows.Add rejects a row that belongs to a different table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position through ItemArray, so the parameter order must match
            ''' the column order in InitClass. For example, the seventh argument lands in ShortGL
            ''' and the tenth in qRptGrp1ID.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountMovementRow(ByVal GLCode As String, ByVal StartBal As Decimal, ByVal TotDebit As Decimal, ByVal TotCredit As Decimal, ByVal EndBal As Decimal, ByVal TotMov As Decimal, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal GLDescription As String, ByVal qRptGrp1ID As String, ByVal AssetCodeDescription As String) As sp_AccountMovementRow
                Dim rowsp_AccountMovementRow As sp_AccountMovementRow = CType(Me.NewRow,sp_AccountMovementRow)
                Dim columnValuesArray() As Object = New Object() {GLCode, StartBal, TotDebit, TotCredit, EndBal, TotMov, ShortGL, qAssetAccType, GLDescription, qRptGrp1ID, AssetCodeDescription}
                ' Each value is checked against its column's type and MaxLength. For example, a
                ' 7-character ShortGL fails against its limit of 6, and the row is then never
                ' added.
                rowsp_AccountMovementRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccountMovementRow)
                Return rowsp_AccountMovementRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance and copies the schema.
                ' InitVars then points the clone's fields at the columns the clone actually holds.
                Dim cln As sp_AccountMovementDataTable = CType(MyBase.Clone,sp_AccountMovementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base class produce copies of this typed table rather than a plain
                ' DataTable.
                Return New sp_AccountMovementDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. If a column is absent, its field becomes Nothing,
                ' and the matching property then returns Nothing.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the ItemArray positions that Addsp_AccountMovementRow
                ' relies on. Reordering these Add calls would shift values into the wrong columns.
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
                ' All columns except GLDescription and qRptGrp1ID are ReadOnly, so only those two
                ' may be changed on rows already in the table.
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
                ' Assigning a longer string throws. For example, a 4-character qAssetAccType
                ' exceeds this limit of 3. The Decimal columns have no length limit.
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnGLDescription.MaxLength = 100
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnAssetCodeDescription.ReadOnly = true
                Me.columnAssetCodeDescription.MaxLength = 50
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountMovementRow() As sp_AccountMovementRow
                ' Returns a detached row shaped like this table. It appears in the table only
                ' after Addsp_AccountMovementRow or Rows.Add is called.
                Return CType(Me.NewRow,sp_AccountMovementRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow creates rows through this override, so every row it makes is an
                ' sp_AccountMovementRow. That is what keeps the casts in Item and in the event
                ' hooks valid.
                Return New sp_AccountMovementRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table holds, so that row arrays it
                ' builds use the typed row.
                Return GetType(sp_AccountMovementRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged handlers see the change
                ' before the typed event is raised. Typed arguments are built only when a handler
                ' is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_AccountMovementRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowChanged(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged. A handler that throws here stops the pending change
                ' from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccountMovementRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowChanging(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Runs after deletion, with the row passed in its deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccountMovementRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowDeleted(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before deletion. Typed handlers see the row while its values are still
                ' readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccountMovementRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowDeleting(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                ' Takes the row out of the collection entirely instead of marking it Deleted, so
                ' no deletion remains to be sent back to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works exactly like the schema method of pGetCurrentEquityHoldingByFIFODataTable,
            ''' differing only in the tableTypeName value. The XmlSchemaProviderAttribute on this
            ''' class names the method.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccountMovementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison happens only when schemas already exist under the DataSet's
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length check first, then the byte loop, as in the method above.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Treated as a match, so xs is left unchanged.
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
                ' No equal schema was found, so the DataSet schema is added before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
