Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetTrnAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetTrnAccGLCodeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetTrnAccGLCodeRowDeleting As fn_GetTrnAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetTrnAccGLCodeRowDeleted As fn_GetTrnAccGLCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfn_GetTrnAccGLCodeRow(ByVal row As fn_GetTrnAccGLCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfn_GetTrnAccGLCodeRow( _
                    ByVal qAssestAccType As String,  _
                    ByVal Acc_TranSCControl As String,  _
                    ByVal Acc_TranSCNetProceed As String,  _
                    ByVal Acc_TranProceed As String,  _
                    ByVal Acc_TranCapital As String,  _
                    ByVal Acc_TranTI As String,  _
                    ByVal Acc_TranGain As String,  _
                    ByVal Acc_TranAmortAccre As String,  _
                    ByVal Acc_TranPreAcq As String,  _
                    ByVal Acc_TranExpenses As String,  _
                    ByVal Acc_TranFXGnL As String,  _
                    ByVal Acc_TranDbCust As String,  _
                    ByVal Acc_TranCrCust As String) As fn_GetTrnAccGLCodeRow
            Dim rowfn_GetTrnAccGLCodeRow As fn_GetTrnAccGLCodeRow = CType(Me.NewRow,fn_GetTrnAccGLCodeRow)
            Dim columnValuesArray() As Object = New Object() {qAssestAccType, Acc_TranSCControl, Acc_TranSCNetProceed, Acc_TranProceed, Acc_TranCapital, Acc_TranTI, Acc_TranGain, Acc_TranAmortAccre, Acc_TranPreAcq, Acc_TranExpenses, Acc_TranFXGnL, Acc_TranDbCust, Acc_TranCrCust}
            rowfn_GetTrnAccGLCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfn_GetTrnAccGLCodeRow)
            Return rowfn_GetTrnAccGLCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fn_GetTrnAccGLCodeDataTable = CType(MyBase.Clone,fn_GetTrnAccGLCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fn_GetTrnAccGLCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAssestAccType = MyBase.Columns("qAssestAccType")
            Me.columnAcc_TranSCControl = MyBase.Columns("Acc_TranSCControl")
            Me.columnAcc_TranSCNetProceed = MyBase.Columns("Acc_TranSCNetProceed")
            Me.columnAcc_TranProceed = MyBase.Columns("Acc_TranProceed")
            Me.columnAcc_TranCapital = MyBase.Columns("Acc_TranCapital")
            Me.columnAcc_TranTI = MyBase.Columns("Acc_TranTI")
            Me.columnAcc_TranGain = MyBase.Columns("Acc_TranGain")
            Me.columnAcc_TranAmortAccre = MyBase.Columns("Acc_TranAmortAccre")
            Me.columnAcc_TranPreAcq = MyBase.Columns("Acc_TranPreAcq")
            Me.columnAcc_TranExpenses = MyBase.Columns("Acc_TranExpenses")
            Me.columnAcc_TranFXGnL = MyBase.Columns("Acc_TranFXGnL")
            Me.columnAcc_TranDbCust = MyBase.Columns("Acc_TranDbCust")
            Me.columnAcc_TranCrCust = MyBase.Columns("Acc_TranCrCust")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAssestAccType = New Global.System.Data.DataColumn("qAssestAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssestAccType)
            Me.columnAcc_TranSCControl = New Global.System.Data.DataColumn("Acc_TranSCControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranSCControl)
            Me.columnAcc_TranSCNetProceed = New Global.System.Data.DataColumn("Acc_TranSCNetProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranSCNetProceed)
            Me.columnAcc_TranProceed = New Global.System.Data.DataColumn("Acc_TranProceed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranProceed)
            Me.columnAcc_TranCapital = New Global.System.Data.DataColumn("Acc_TranCapital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranCapital)
            Me.columnAcc_TranTI = New Global.System.Data.DataColumn("Acc_TranTI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranTI)
            Me.columnAcc_TranGain = New Global.System.Data.DataColumn("Acc_TranGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranGain)
            Me.columnAcc_TranAmortAccre = New Global.System.Data.DataColumn("Acc_TranAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranAmortAccre)
            Me.columnAcc_TranPreAcq = New Global.System.Data.DataColumn("Acc_TranPreAcq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranPreAcq)
            Me.columnAcc_TranExpenses = New Global.System.Data.DataColumn("Acc_TranExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranExpenses)
            Me.columnAcc_TranFXGnL = New Global.System.Data.DataColumn("Acc_TranFXGnL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranFXGnL)
            Me.columnAcc_TranDbCust = New Global.System.Data.DataColumn("Acc_TranDbCust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranDbCust)
            Me.columnAcc_TranCrCust = New Global.System.Data.DataColumn("Acc_TranCrCust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_TranCrCust)
            Me.columnqAssestAccType.MaxLength = 3
            Me.columnAcc_TranSCControl.MaxLength = 30
            Me.columnAcc_TranSCNetProceed.MaxLength = 30
            Me.columnAcc_TranProceed.MaxLength = 30
            Me.columnAcc_TranCapital.MaxLength = 30
            Me.columnAcc_TranTI.MaxLength = 30
            Me.columnAcc_TranGain.MaxLength = 30
            Me.columnAcc_TranAmortAccre.MaxLength = 30
            Me.columnAcc_TranPreAcq.MaxLength = 30
            Me.columnAcc_TranExpenses.MaxLength = 30
            Me.columnAcc_TranFXGnL.MaxLength = 30
            Me.columnAcc_TranDbCust.MaxLength = 30
            Me.columnAcc_TranCrCust.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfn_GetTrnAccGLCodeRow() As fn_GetTrnAccGLCodeRow
            Return CType(Me.NewRow,fn_GetTrnAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fn_GetTrnAccGLCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fn_GetTrnAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fn_GetTrnAccGLCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent fn_GetTrnAccGLCodeRowChanged(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fn_GetTrnAccGLCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent fn_GetTrnAccGLCodeRowChanging(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fn_GetTrnAccGLCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent fn_GetTrnAccGLCodeRowDeleted(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fn_GetTrnAccGLCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent fn_GetTrnAccGLCodeRowDeleting(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefn_GetTrnAccGLCodeRow(ByVal row As fn_GetTrnAccGLCodeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
            attribute2.FixedValue = "fn_GetTrnAccGLCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fn_GetMstAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetMstAccGLCodeRow)
        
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
            MyBase.New
            Me.TableName = "fn_GetMstAccGLCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetMstAccGLCodeRow
            Get
                Return CType(Me.Rows(index),fn_GetMstAccGLCodeRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
