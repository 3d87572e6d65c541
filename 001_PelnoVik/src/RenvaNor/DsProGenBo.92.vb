' Defines strongly typed tables nested in the DsProGenBo DataSet: sp_AccountMovementDataTable
' holds eleven fixed columns with typed accessors, typed add, create and remove row methods, and
' typed row events that wrap the base DataTable notifications. Its column fields are filled either
' by InitClass, which builds the columns when the public constructor runs, or by InitVars, which
' finds existing columns by name after deserialization or cloning. Both table classes provide a
' static GetTypedTableSchema that describes the table for XML serialization and adds the DataSet's
' schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Data

Namespace RenvaNor
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFODataTable
            Inherits TypedTableBase(Of pGetCurrentEquityHoldingByFIFORow)
            
            ''' <summary>
            ''' Builds a complex type whose content is any number of XML Schema elements followed by
            ''' one DiffGram element, both processed laxly, with fixed attributes naming the DataSet
            ''' namespace and this table type. It also makes sure the DataSet's own schema is in xs,
            ''' adding it only when no identical schema is already registered.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' The DataSet instance is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be
                ' absent or repeated without limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram
                ' element after the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed type name is this class's own name, so a reader of the schema can tell
                ' which typed table to build.
                attribute2.FixedValue = "pGetCurrentEquityHoldingByFIFODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only a set that already holds schemas for the same target namespace needs the
                ' duplicate check; otherwise control goes straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once and then reused as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write means each candidate is compared on
                            ' its own bytes and not appended after the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan for schemas that cannot
                            ' match, e.g. 1200 bytes against 1180 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first unequal byte or at the end of s1.
                                ' Because both lengths are equal here, s2 cannot run out before
                                ' s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, every byte matched, so the schema
                                ' is already in the set and the type is returned without adding a
                                ' duplicate.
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
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte, so the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_AccountMovementDataTable
            Inherits TypedTableBase(Of sp_AccountMovementRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn that InitClass creates or InitVars looks up,
            ''' so the typed properties below need no name lookup.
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
            ''' BeginInit and EndInit bracket InitClass so the columns are added as one
            ''' initialization step. The table name set first is the name used for this table in XML
            ''' and in the DataSet.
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
            ''' Copies settings from an existing table that belongs to a DataSet. The table must
            ''' have a DataSet, because its DataSet properties are read. No columns are created
            ''' here, and the column fields stay Nothing until InitVars runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet, so values it merely inherited stay inherited in the new table.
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
            ''' The base constructor restores the columns from serialized data. InitVars then
            ''' rebinds the column fields by name, because InitClass does not run on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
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
            ''' Hidden from property browsers and equal to Rows.Count, including rows marked deleted
            ''' but not yet accepted.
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
            ''' The cast holds because NewRowFromBuilder makes every row of this table an
            ''' sp_AccountMovementRow. An index outside the row range raises the exception thrown by
            ''' Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountMovementRow
                Get
                    Return CType(Me.Rows(index),sp_AccountMovementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. They are raised from the On...
            ''' overrides only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowChanging As sp_AccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowChanged As sp_AccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowDeleting As sp_AccountMovementRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountMovementRowDeleted As sp_AccountMovementRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountMovementRow(ByVal GLCode As String, ByVal StartBal As Decimal, ByVal TotDebit As Decimal, ByVal TotCredit As Decimal, ByVal EndBal As Decimal, ByVal TotMov As Decimal, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal GLDescription As String, ByVal qRptGrp1ID As String, ByVal AssetCodeDescription As String) As sp_AccountMovementRow
                Dim rowsp_AccountMovementRow As sp_AccountMovementRow = CType(Me.NewRow,sp_AccountMovementRow)
                ' The array order must match the column order from InitClass: GLCode is ordinal 0,
                ' StartBal is 1, and AssetCodeDescription is 10. Swapping two arguments of the
                ' same type silently stores them in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {GLCode, StartBal, TotDebit, TotCredit, EndBal, TotMov, ShortGL, qAssetAccType, GLDescription, qRptGrp1ID, AssetCodeDescription}
                rowsp_AccountMovementRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccountMovementRow)
                Return rowsp_AccountMovementRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new instance through CreateInstance and copies the
                ' structure into it. InitVars then points the clone's fields at the columns the
                ' clone actually holds.
                Dim cln As sp_AccountMovementDataTable = CType(MyBase.Clone,sp_AccountMovementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone produce this typed class rather than a plain
                ' DataTable.
                Return New sp_AccountMovementDataTable()
            End Function
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnStartBal = New DataColumn("StartBal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStartBal)
                Me.columnTotDebit = New DataColumn("TotDebit", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotDebit)
                Me.columnTotCredit = New DataColumn("TotCredit", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotCredit)
                Me.columnEndBal = New DataColumn("EndBal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEndBal)
                Me.columnTotMov = New DataColumn("TotMov", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotMov)
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnGLDescription = New DataColumn("GLDescription", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLDescription)
                Me.columnqRptGrp1ID = New DataColumn("qRptGrp1ID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnAssetCodeDescription = New DataColumn("AssetCodeDescription", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetCodeDescription)
                ' Constraints are applied after all columns are added. GLCode, ShortGL,
                ' qAssetAccType and AssetCodeDescription are read-only and length-limited to 30,
                ' 6, 3 and 50 characters. The Decimal columns carry no length limit.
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
                ' GLDescription and qRptGrp1ID are the only columns left writable, with limits of
                ' 100 and 10 characters.
                Me.columnGLDescription.MaxLength = 100
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnAssetCodeDescription.ReadOnly = true
                Me.columnAssetCodeDescription.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountMovementRow() As sp_AccountMovementRow
                Return CType(Me.NewRow,sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow and by row loading, which makes every row in this table the typed
            ''' row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_AccountMovementRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_AccountMovementRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged subscribers are notified
            ''' before the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate avoids building event arguments when nobody is
                ' subscribed. The wrapper carries the cast row and the original action.
                If (Not (Me.sp_AccountMovementRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowChanged(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccountMovementRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowChanging(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccountMovementRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowDeleted(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccountMovementRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountMovementRowDeleting(Me, New sp_AccountMovementRowChangeEvent(CType(e.Row,sp_AccountMovementRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountMovementRow(ByVal row As sp_AccountMovementRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works like the other GetTypedTableSchema and differs only in the fixed table type
            ''' name. It shares the same rule of adding the DataSet schema only when no
            ''' byte-identical schema with that namespace is registered.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value must match this class name for readers that resolve the table type
                ' from the schema.
                attribute2.FixedValue = "sp_AccountMovementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A new namespace skips the comparison and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs from the DataSet schema
                            ' are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match means xs already holds this schema, so nothing is
                                ' added. This keeps repeated calls for several tables from
                                ' registering the schema twice.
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
                ' Without an identical copy the schema is added even when another schema with the
                ' same target namespace is already present.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
