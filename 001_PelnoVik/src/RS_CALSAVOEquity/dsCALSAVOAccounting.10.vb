' Two typed tables nested in the dsCALSAVOAccounting DataSet are defined here. The first holds
' rows of seventeen string columns: a three-character qAssetAccType plus sixteen paired Dr and Cr
' account-code columns, each capped at 30 characters. Its columns are created in InitClass,
' rebound by name in InitVars after cloning, and turned into typed rows through NewRowFromBuilder.
' Its base row events are re-raised as typed events, and GetTypedTableSchema supplies an XML
' schema type that registers the DataSet schema in a shared schema set only when no byte-identical
' copy is already there. The second table's constructors set its name or copy table-level settings
' from an untyped table, and its read-only properties expose the cached column objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class sp_GetMstAccGLCodeDataTable
        Inherits TypedTableBase(Of sp_GetMstAccGLCodeRow)
        
        ''' <summary>
        ''' Typed counterparts of the four DataTable row events; each is raised only from the
        ''' matching OnRow override below, after the base override has already raised the untyped
        ''' event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstAccGLCodeRowChanging As sp_GetMstAccGLCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstAccGLCodeRowChanged As sp_GetMstAccGLCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstAccGLCodeRowDeleting As sp_GetMstAccGLCodeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetMstAccGLCodeRowDeleted As sp_GetMstAccGLCodeRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetMstAccGLCodeRow(ByVal row As sp_GetMstAccGLCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetMstAccGLCodeRow(ByVal qAssetAccType As String, ByVal Acc_MstDrAmortAccre As String, ByVal Acc_MstCrAmortAccre As String, ByVal Acc_MstDrStockGain As String, ByVal Acc_MstCrStockGain As String, ByVal Acc_MstDrUnFXGain As String, ByVal Acc_MstCrUnFXGain As String, ByVal Acc_MstDrAccInt As String, ByVal Acc_MstCrAccInt As String, ByVal Acc_MstDrDiminution As String, ByVal Acc_MstCrDiminution As String, ByVal Acc_MstDrAccIntFx As String, ByVal Acc_MstCrAccIntFx As String, ByVal Acc_MstDrAmortAccreFX As String, ByVal Acc_MstCrAmortAccreFX As String, ByVal Acc_MstDrWTHTax As String, ByVal Acc_MstCrWTHTax As String) As sp_GetMstAccGLCodeRow
            Dim rowsp_GetMstAccGLCodeRow As sp_GetMstAccGLCodeRow = CType(Me.NewRow,sp_GetMstAccGLCodeRow)
            Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_MstDrAmortAccre, Acc_MstCrAmortAccre, Acc_MstDrStockGain, Acc_MstCrStockGain, Acc_MstDrUnFXGain, Acc_MstCrUnFXGain, Acc_MstDrAccInt, Acc_MstCrAccInt, Acc_MstDrDiminution, Acc_MstCrDiminution, Acc_MstDrAccIntFx, Acc_MstCrAccIntFx, Acc_MstDrAmortAccreFX, Acc_MstCrAmortAccreFX, Acc_MstDrWTHTax, Acc_MstCrWTHTax}
            ' ItemArray sets all seventeen columns in one assignment, and the row is still
            ' detached until the Add on the next line.
            rowsp_GetMstAccGLCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetMstAccGLCodeRow)
            Return rowsp_GetMstAccGLCodeRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance; InitVars
            ' then points the column fields at the clone's own DataColumn objects, otherwise typed
            ' accessors on the clone would keep referring to the source table's columns.
            Dim cln As sp_GetMstAccGLCodeDataTable = CType(MyBase.Clone,sp_GetMstAccGLCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_GetMstAccGLCodeDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnAcc_MstDrAmortAccre = MyBase.Columns("Acc_MstDrAmortAccre")
            Me.columnAcc_MstCrAmortAccre = MyBase.Columns("Acc_MstCrAmortAccre")
            Me.columnAcc_MstDrStockGain = MyBase.Columns("Acc_MstDrStockGain")
            Me.columnAcc_MstCrStockGain = MyBase.Columns("Acc_MstCrStockGain")
            Me.columnAcc_MstDrUnFXGain = MyBase.Columns("Acc_MstDrUnFXGain")
            Me.columnAcc_MstCrUnFXGain = MyBase.Columns("Acc_MstCrUnFXGain")
            Me.columnAcc_MstDrAccInt = MyBase.Columns("Acc_MstDrAccInt")
            Me.columnAcc_MstCrAccInt = MyBase.Columns("Acc_MstCrAccInt")
            Me.columnAcc_MstDrDiminution = MyBase.Columns("Acc_MstDrDiminution")
            Me.columnAcc_MstCrDiminution = MyBase.Columns("Acc_MstCrDiminution")
            Me.columnAcc_MstDrAccIntFx = MyBase.Columns("Acc_MstDrAccIntFx")
            Me.columnAcc_MstCrAccIntFx = MyBase.Columns("Acc_MstCrAccIntFx")
            Me.columnAcc_MstDrAmortAccreFX = MyBase.Columns("Acc_MstDrAmortAccreFX")
            Me.columnAcc_MstCrAmortAccreFX = MyBase.Columns("Acc_MstCrAmortAccreFX")
            Me.columnAcc_MstDrWTHTax = MyBase.Columns("Acc_MstDrWTHTax")
            Me.columnAcc_MstCrWTHTax = MyBase.Columns("Acc_MstCrWTHTax")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnAcc_MstDrAmortAccre = New DataColumn("Acc_MstDrAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccre)
            Me.columnAcc_MstCrAmortAccre = New DataColumn("Acc_MstCrAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccre)
            Me.columnAcc_MstDrStockGain = New DataColumn("Acc_MstDrStockGain", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrStockGain)
            Me.columnAcc_MstCrStockGain = New DataColumn("Acc_MstCrStockGain", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrStockGain)
            Me.columnAcc_MstDrUnFXGain = New DataColumn("Acc_MstDrUnFXGain", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrUnFXGain)
            Me.columnAcc_MstCrUnFXGain = New DataColumn("Acc_MstCrUnFXGain", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrUnFXGain)
            Me.columnAcc_MstDrAccInt = New DataColumn("Acc_MstDrAccInt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAccInt)
            Me.columnAcc_MstCrAccInt = New DataColumn("Acc_MstCrAccInt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAccInt)
            Me.columnAcc_MstDrDiminution = New DataColumn("Acc_MstDrDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrDiminution)
            Me.columnAcc_MstCrDiminution = New DataColumn("Acc_MstCrDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrDiminution)
            Me.columnAcc_MstDrAccIntFx = New DataColumn("Acc_MstDrAccIntFx", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAccIntFx)
            Me.columnAcc_MstCrAccIntFx = New DataColumn("Acc_MstCrAccIntFx", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAccIntFx)
            Me.columnAcc_MstDrAmortAccreFX = New DataColumn("Acc_MstDrAmortAccreFX", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccreFX)
            Me.columnAcc_MstCrAmortAccreFX = New DataColumn("Acc_MstCrAmortAccreFX", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccreFX)
            Me.columnAcc_MstDrWTHTax = New DataColumn("Acc_MstDrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrWTHTax)
            Me.columnAcc_MstCrWTHTax = New DataColumn("Acc_MstCrWTHTax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrWTHTax)
            ' MaxLength is checked whenever a value is set, so a value longer than 3 characters
            ' for qAssetAccType, or 30 for any other column, raises ArgumentException instead of
            ' being truncated.
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnAcc_MstDrAmortAccre.MaxLength = 30
            Me.columnAcc_MstCrAmortAccre.MaxLength = 30
            Me.columnAcc_MstDrStockGain.MaxLength = 30
            Me.columnAcc_MstCrStockGain.MaxLength = 30
            Me.columnAcc_MstDrUnFXGain.MaxLength = 30
            Me.columnAcc_MstCrUnFXGain.MaxLength = 30
            Me.columnAcc_MstDrAccInt.MaxLength = 30
            Me.columnAcc_MstCrAccInt.MaxLength = 30
            Me.columnAcc_MstDrDiminution.MaxLength = 30
            Me.columnAcc_MstCrDiminution.MaxLength = 30
            Me.columnAcc_MstDrAccIntFx.MaxLength = 30
            Me.columnAcc_MstCrAccIntFx.MaxLength = 30
            Me.columnAcc_MstDrAmortAccreFX.MaxLength = 30
            Me.columnAcc_MstCrAmortAccreFX.MaxLength = 30
            Me.columnAcc_MstDrWTHTax.MaxLength = 30
            Me.columnAcc_MstCrWTHTax.MaxLength = 30
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetMstAccGLCodeRow() As sp_GetMstAccGLCodeRow
            ' NewRow returns a detached row carrying this table's schema; the cast holds because
            ' NewRowFromBuilder creates the typed row class. The row still has to be passed to
            ' Addsp_GetMstAccGLCodeRow.
            Return CType(Me.NewRow,sp_GetMstAccGLCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow and row loading route through this override, so every row this table
            ' creates is an sp_GetMstAccGLCodeRow.
            Return New sp_GetMstAccGLCodeRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table so row arrays it builds internally use
            ' the typed element type.
            Return GetType(sp_GetMstAccGLCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first so untyped RowChanged subscribers are notified before typed
            ' ones; the backing delegate field is tested so no event args are allocated when
            ' nobody has subscribed to the typed event.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetMstAccGLCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetMstAccGLCodeRowChanged(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Any exception thrown by a typed RowChanging handler propagates out of this method,
            ' and with it out of the operation that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetMstAccGLCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetMstAccGLCodeRowChanging(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers that read its
            ' current column values get a DeletedRowInaccessibleException; only the Original
            ' version can still be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetMstAccGLCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetMstAccGLCodeRowDeleted(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetMstAccGLCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetMstAccGLCodeRowDeleting(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetMstAccGLCodeRow(ByVal row As sp_GetMstAccGLCodeRow)
            ' Rows.Remove detaches the row outright rather than marking it Deleted, so no pending
            ' deletion remains in the table's changes afterwards.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema;
            ' no data from it is used.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
            attribute2.FixedValue = "sp_GetMstAccGLCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dedup check serializes the DataSet schema to s1 and compares it with each schema
            ' already registered under the same target namespace. Schemas of unequal serialized
            ' length are skipped without reading bytes.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused across iterations, so it is truncated before each candidate
                        ' schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance by one byte per test, so the loop stops either
                            ' at the end of s1 or just past the first mismatch. For example, with
                            ' two 500-byte streams that differ at byte 120, it exits with
                            ' s1.Position at 121, not 500, and the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set and the type is returned without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for that target namespace or none byte-identical
            ' to this one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the column definitions are applied as a
        ''' single initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexFeeAccrualTypeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two different CultureInfo objects
            ' for the same culture count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFeeTypeColumn() As DataColumn
            Get
                Return Me.columnqFeeType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JournalDescColumn() As DataColumn
            Get
                Return Me.columnJournalDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitGLCodeColumn() As DataColumn
            Get
                Return Me.columnDebitGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnDebitAssetAccType
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
