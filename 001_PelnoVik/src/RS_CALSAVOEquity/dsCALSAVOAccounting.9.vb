' Holds two strongly typed tables nested in the dsCALSAVOAccounting DataSet. The first has a
' three-character qAssetAccType and four settlement GL-code string columns of up to 30 characters.
' The second has qAssetAccType and sixteen paired Dr/Cr GL-code columns. Rows are created through
' the base NewRow, which calls NewRowFromBuilder, so every row is the typed row class; the typed
' Add overload then fills ItemArray by position before appending. The column fields are bound
' either by InitClass, when a fresh table builds its columns, or by InitVars, when the columns
' already exist after a clone or deserialization, so typed column access needs one of them to have
' run. Base row events are re-raised as typed events after base handling, and GetTypedTableSchema
' gives XML serialization a schema type, adding the dataset schema to the caller's set unless a
' byte-identical one is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class fn_GetSettAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetSettAccGLCodeRow)
        
        ''' <summary>
        ''' Indexes the underlying Rows collection and casts the result; an index outside 0 to
        ''' Rows.Count - 1 throws from Rows. The cast holds because NewRowFromBuilder makes every
        ''' row of this table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetSettAccGLCodeRow
            Get
                Return CType(Me.Rows(index),fn_GetSettAccGLCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events mirror the base DataTable row events. They are raised from the On*
        ''' overrides below, after the base class has handled the change, and only when at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetSettAccGLCodeRowChanging As fn_GetSettAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetSettAccGLCodeRowChanged As fn_GetSettAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetSettAccGLCodeRowDeleting As fn_GetSettAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetSettAccGLCodeRowDeleted As fn_GetSettAccGLCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfn_GetSettAccGLCodeRow(ByVal row As fn_GetSettAccGLCodeRow)
            ' The row should come from Newfn_GetSettAccGLCodeRow on this same table;
            ' DataRowCollection.Add rejects a row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfn_GetSettAccGLCodeRow(ByVal qAssetAccType As String, ByVal Acc_SettBankGL As String, ByVal Acc_SettFXGainsGL As String, ByVal Acc_SettGL As String, ByVal Acc_SettCostGL As String) As fn_GetSettAccGLCodeRow
            ' NewRow runs through NewRowFromBuilder, so the cast to the typed row cannot fail; the
            ' row is still detached at this point.
            Dim rowfn_GetSettAccGLCodeRow As fn_GetSettAccGLCodeRow = CType(Me.NewRow,fn_GetSettAccGLCodeRow)
            ' Values are assigned by position, so this array order must match the order in which
            ' InitClass adds the columns. For example, calling with ("EQ", "A", "B", "C", "D")
            ' stores "EQ" in qAssetAccType, "A" in Acc_SettBankGL, "B" in Acc_SettFXGainsGL, "C"
            ' in Acc_SettGL and "D" in Acc_SettCostGL; swapping two arguments puts the values
            ' silently in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_SettBankGL, Acc_SettFXGainsGL, Acc_SettGL, Acc_SettCostGL}
            rowfn_GetSettAccGLCodeRow.ItemArray = columnValuesArray
            ' The row is appended only after all values are set, so it enters the table already
            ' complete.
            Me.Rows.Add(rowfn_GetSettAccGLCodeRow)
            Return rowfn_GetSettAccGLCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the structure into an instance made by CreateInstance, but the
            ' copy's column fields stay empty until InitVars binds them by name.
            Dim cln As fn_GetSettAccGLCodeDataTable = CType(MyBase.Clone,fn_GetSettAccGLCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed class instead of a plain DataTable,
            ' so the cast in Clone succeeds.
            Return New fn_GetSettAccGLCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnAcc_SettBankGL = MyBase.Columns("Acc_SettBankGL")
            Me.columnAcc_SettFXGainsGL = MyBase.Columns("Acc_SettFXGainsGL")
            Me.columnAcc_SettGL = MyBase.Columns("Acc_SettGL")
            Me.columnAcc_SettCostGL = MyBase.Columns("Acc_SettCostGL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the columns of a new table. The order of these Columns.Add calls fixes the
            ' ItemArray positions that the typed Add overload relies on.
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnAcc_SettBankGL = New Global.System.Data.DataColumn("Acc_SettBankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_SettBankGL)
            Me.columnAcc_SettFXGainsGL = New Global.System.Data.DataColumn("Acc_SettFXGainsGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_SettFXGainsGL)
            Me.columnAcc_SettGL = New Global.System.Data.DataColumn("Acc_SettGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_SettGL)
            Me.columnAcc_SettCostGL = New Global.System.Data.DataColumn("Acc_SettCostGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_SettCostGL)
            ' The limits are 3 characters for qAssetAccType and 30 for each GL-code column. The
            ' column rejects a string value longer than its limit when it is assigned.
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnAcc_SettBankGL.MaxLength = 30
            Me.columnAcc_SettFXGainsGL.MaxLength = 30
            Me.columnAcc_SettGL.MaxLength = 30
            Me.columnAcc_SettCostGL.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfn_GetSettAccGLCodeRow() As fn_GetSettAccGLCodeRow
            ' Returns a detached typed row; it is part of the table only after it has been passed
            ' to Addfn_GetSettAccGLCodeRow.
            Return CType(Me.NewRow,fn_GetSettAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, which is why every row in this table has the
            ' typed class.
            Return New fn_GetSettAccGLCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(fn_GetSettAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs the base handling first, so the untyped RowChanged event fires before the typed
            ' one. The check on the event's backing field skips building the typed argument when
            ' nothing has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.fn_GetSettAccGLCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent fn_GetSettAccGLCodeRowChanged(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but fired before the change is applied, so handlers
            ' see the row in its pre-change state.
            MyBase.OnRowChanging(e)
            If (Not (Me.fn_GetSettAccGLCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent fn_GetSettAccGLCodeRowChanging(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired after a row has been marked deleted; its current values can no longer be read
            ' in the usual way at that point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.fn_GetSettAccGLCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent fn_GetSettAccGLCodeRowDeleted(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired before the deletion is applied, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.fn_GetSettAccGLCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent fn_GetSettAccGLCodeRowDeleting(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefn_GetSettAccGLCodeRow(ByVal row As fn_GetSettAccGLCodeRow)
            ' Rows.Remove takes the row out of the collection at once, instead of marking it
            ' Deleted as DataRow.Delete would, so no pending deletion remains for a later update
            ' to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table. The type holds a
            ' sequence of wildcards and carries two fixed attributes that identify the dataset
            ' namespace and the table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, such
            ' as an inline schema. The second requires at least one element from the diffgram
            ' namespace. Lax processing validates these elements only where their declarations are
            ' known.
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
            ' Fixing the namespace and tableTypeName attributes lets a schema consumer map the XML
            ' back to this dataset and table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "fn_GetSettAccGLCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Takes the schema of a fresh dataset instance; only its target namespace and
            ' serialized form are used below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when the set already holds schemas for this target
            ' namespace. Otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1; each candidate schema from the set
                    ' is written to s2 for a byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 before each candidate so bytes from an earlier, longer
                        ' schema do not remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a quick check before the byte loop; schemas of different
                        ' lengths cannot match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first unequal byte or at
                            ' the end of s1. For example, with two 100-byte streams that first
                            ' differ at index 40, the loop stops with s1.Position at 41, which is
                            ' not 100, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A byte-identical schema is already in the set, so the type is
                                ' returned without adding a duplicate.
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
            ' Reached when no schema for the namespace existed or none matched byte for byte; the
            ' dataset schema is added so the returned type can resolve against it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetMstAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetMstAccGLCodeRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass for a new table or by InitVars for a deserialized
        ''' one, and is returned by the matching ...Column property.
        ''' </summary>
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrAmortAccre As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrAmortAccre As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrStockGain As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrStockGain As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrUnFXGain As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrUnFXGain As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrAccInt As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrAccInt As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrDiminution As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrDiminution As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrAccIntFx As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrAccIntFx As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnAcc_MstDrWTHTax As Global.System.Data.DataColumn
        
        Private columnAcc_MstCrWTHTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Sets the table name, then builds the columns between BeginInit and EndInit so they
            ' are set up as one initialization step.
            MyBase.New
            Me.TableName = "sp_GetMstAccGLCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Builds an empty typed table that takes its name and settings from an existing table.
            ' No columns are created here. The table must belong to a DataSet, because
            ' table.DataSet is read without a Nothing check.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' dataset's values, so values inherited from the dataset keep following it. Locale is
            ' compared by its string name.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, whether or not they differ from
            ' the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing until InitClass or InitVars has assigned the field; the same
                ' holds for every column property below.
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrStockGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrStockGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrStockGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrStockGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrUnFXGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrUnFXGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrUnFXGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrUnFXGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrAccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrAccInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrAccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrAccInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrAccIntFxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrAccIntFx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrAccIntFxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrAccIntFx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrAmortAccreFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrAmortAccreFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrAmortAccreFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrAmortAccreFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstDrWTHTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstDrWTHTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_MstCrWTHTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_MstCrWTHTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Hidden from property browsers by Browsable(false). The count equals Rows.Count,
                ' which still includes rows marked Deleted until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetMstAccGLCodeRow
            Get
                ' Casts the row at the given index to the typed row, as
                ' fn_GetSettAccGLCodeDataTable does; an index outside the range of Rows throws.
                Return CType(Me.Rows(index),sp_GetMstAccGLCodeRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
