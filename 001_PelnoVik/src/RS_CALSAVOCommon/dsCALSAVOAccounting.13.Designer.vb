Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetMstAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetMstAccGLCodeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowChanging As fn_GetMstAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowChanged As fn_GetMstAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowDeleting As fn_GetMstAccGLCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowDeleted As fn_GetMstAccGLCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfn_GetMstAccGLCodeRow(ByVal row As fn_GetMstAccGLCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfn_GetMstAccGLCodeRow( _
                    ByVal qAssetAccType As String,  _
                    ByVal Acc_MstDrAmortAccre As String,  _
                    ByVal Acc_MstCrAmortAccre As String,  _
                    ByVal Acc_MstDrStockGain As String,  _
                    ByVal Acc_MstCrStockGain As String,  _
                    ByVal Acc_MstDrUnFXGain As String,  _
                    ByVal Acc_MstCrUnFXGain As String,  _
                    ByVal Acc_MstDrAccInt As String,  _
                    ByVal Acc_MstCrAccInt As String,  _
                    ByVal Acc_MstDrDiminution As String,  _
                    ByVal Acc_MstCrDiminution As String,  _
                    ByVal Acc_MstDrAccIntFx As String,  _
                    ByVal Acc_MstCrAccIntFx As String,  _
                    ByVal Acc_MstDrAmortAccreFX As String,  _
                    ByVal Acc_MstCrAmortAccreFX As String,  _
                    ByVal Acc_MstDrWTHTax As String,  _
                    ByVal Acc_MstCrWTHTax As String) As fn_GetMstAccGLCodeRow
            Dim rowfn_GetMstAccGLCodeRow As fn_GetMstAccGLCodeRow = CType(Me.NewRow,fn_GetMstAccGLCodeRow)
            Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_MstDrAmortAccre, Acc_MstCrAmortAccre, Acc_MstDrStockGain, Acc_MstCrStockGain, Acc_MstDrUnFXGain, Acc_MstCrUnFXGain, Acc_MstDrAccInt, Acc_MstCrAccInt, Acc_MstDrDiminution, Acc_MstCrDiminution, Acc_MstDrAccIntFx, Acc_MstCrAccIntFx, Acc_MstDrAmortAccreFX, Acc_MstCrAmortAccreFX, Acc_MstDrWTHTax, Acc_MstCrWTHTax}
            rowfn_GetMstAccGLCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfn_GetMstAccGLCodeRow)
            Return rowfn_GetMstAccGLCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fn_GetMstAccGLCodeDataTable = CType(MyBase.Clone,fn_GetMstAccGLCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fn_GetMstAccGLCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnAcc_MstDrAmortAccre = New Global.System.Data.DataColumn("Acc_MstDrAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccre)
            Me.columnAcc_MstCrAmortAccre = New Global.System.Data.DataColumn("Acc_MstCrAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccre)
            Me.columnAcc_MstDrStockGain = New Global.System.Data.DataColumn("Acc_MstDrStockGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrStockGain)
            Me.columnAcc_MstCrStockGain = New Global.System.Data.DataColumn("Acc_MstCrStockGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrStockGain)
            Me.columnAcc_MstDrUnFXGain = New Global.System.Data.DataColumn("Acc_MstDrUnFXGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrUnFXGain)
            Me.columnAcc_MstCrUnFXGain = New Global.System.Data.DataColumn("Acc_MstCrUnFXGain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrUnFXGain)
            Me.columnAcc_MstDrAccInt = New Global.System.Data.DataColumn("Acc_MstDrAccInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAccInt)
            Me.columnAcc_MstCrAccInt = New Global.System.Data.DataColumn("Acc_MstCrAccInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAccInt)
            Me.columnAcc_MstDrDiminution = New Global.System.Data.DataColumn("Acc_MstDrDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrDiminution)
            Me.columnAcc_MstCrDiminution = New Global.System.Data.DataColumn("Acc_MstCrDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrDiminution)
            Me.columnAcc_MstDrAccIntFx = New Global.System.Data.DataColumn("Acc_MstDrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAccIntFx)
            Me.columnAcc_MstCrAccIntFx = New Global.System.Data.DataColumn("Acc_MstCrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAccIntFx)
            Me.columnAcc_MstDrAmortAccreFX = New Global.System.Data.DataColumn("Acc_MstDrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrAmortAccreFX)
            Me.columnAcc_MstCrAmortAccreFX = New Global.System.Data.DataColumn("Acc_MstCrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrAmortAccreFX)
            Me.columnAcc_MstDrWTHTax = New Global.System.Data.DataColumn("Acc_MstDrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstDrWTHTax)
            Me.columnAcc_MstCrWTHTax = New Global.System.Data.DataColumn("Acc_MstCrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_MstCrWTHTax)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfn_GetMstAccGLCodeRow() As fn_GetMstAccGLCodeRow
            Return CType(Me.NewRow,fn_GetMstAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fn_GetMstAccGLCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fn_GetMstAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fn_GetMstAccGLCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowChanged(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fn_GetMstAccGLCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowChanging(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fn_GetMstAccGLCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowDeleted(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fn_GetMstAccGLCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowDeleting(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefn_GetMstAccGLCodeRow(ByVal row As fn_GetMstAccGLCodeRow)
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
            attribute2.FixedValue = "fn_GetMstAccGLCodeDataTable"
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
    Partial Public Class fn_GetSettAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetSettAccGLCodeRow)
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnAcc_SettBankGL As Global.System.Data.DataColumn
        
        Private columnAcc_SettFXGainsGL As Global.System.Data.DataColumn
        
        Private columnAcc_SettGL As Global.System.Data.DataColumn
        
        Private columnAcc_SettCostGL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fn_GetSettAccGLCode"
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
        Public ReadOnly Property Acc_SettBankGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_SettBankGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_SettFXGainsGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_SettFXGainsGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_SettGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_SettGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Acc_SettCostGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_SettCostGL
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
        
    End Class
    
End Class
End Namespace
