' Defines two strongly typed tables nested in the dsCALSAVOAccounting dataset. The
' fn_GetMstAccGLCodeDataTable rows hold seventeen string columns: qAssetAccType, capped at 3
' characters, and sixteen Acc_Mst columns, each capped at 30. That table can add, remove and clone
' rows, re-raises the base row-change notifications as typed events, and describes itself to XML
' serialization through GetTypedTableSchema. The fn_GetSettAccGLCodeDataTable keeps qAssetAccType
' and four Acc_Sett columns in private fields, exposed through read-only properties. For both
' tables, the column fields must be bound to the table's real columns by InitClass or InitVars
' before any typed accessor is used.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetMstAccGLCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetMstAccGLCodeRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, with the row already cast to
        ''' fn_GetMstAccGLCodeRow and the base event's Action passed on.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowChanging As fn_GetMstAccGLCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change is committed, carrying the same typed row and
        ''' Action as the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowChanged As fn_GetMstAccGLCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is still present, so handlers can still read its
        ''' values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowDeleting As fn_GetMstAccGLCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row's deletion has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fn_GetMstAccGLCodeRowDeleted As fn_GetMstAccGLCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already built, normally with Newfn_GetMstAccGLCodeRow.
        ''' Rows.Add rejects a row that belongs to another table or is already in this one.
        ''' </summary>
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
            ' NewRow goes through NewRowFromBuilder, so the returned row is always a
            ' fn_GetMstAccGLCodeRow and this cast cannot fail.
            Dim rowfn_GetMstAccGLCodeRow As fn_GetMstAccGLCodeRow = CType(Me.NewRow,fn_GetMstAccGLCodeRow)
            ' ItemArray assigns by position, so this order must match the column order InitClass
            ' creates. For example, the first argument lands in qAssetAccType, which holds at most
            ' 3 characters, so a 4-character value is rejected when the array is assigned.
            Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_MstDrAmortAccre, Acc_MstCrAmortAccre, Acc_MstDrStockGain, Acc_MstCrStockGain, Acc_MstDrUnFXGain, Acc_MstCrUnFXGain, Acc_MstDrAccInt, Acc_MstCrAccInt, Acc_MstDrDiminution, Acc_MstCrDiminution, Acc_MstDrAccIntFx, Acc_MstCrAccIntFx, Acc_MstDrAmortAccreFX, Acc_MstCrAmortAccreFX, Acc_MstDrWTHTax, Acc_MstCrWTHTax}
            rowfn_GetMstAccGLCodeRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with an Add action, which reach the
            ' typed events through the overrides below.
            Me.Rows.Add(rowfn_GetMstAccGLCodeRow)
            Return rowfn_GetMstAccGLCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance made by CreateInstance, so
            ' the cast holds. InitVars then binds the column fields to the clone's own columns;
            ' without it they would stay unset on the copy.
            Dim cln As fn_GetMstAccGLCodeDataTable = CType(MyBase.Clone,fn_GetMstAccGLCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same type, for
            ' example during Clone, so copies keep the typed class.
            Return New fn_GetMstAccGLCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name in an already built table, as after Clone or
            ' deserialization. A name missing from Columns leaves its field Nothing, and the
            ' matching typed accessor then fails.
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
            ' Columns are created and added in a fixed order, and that order is the position each
            ' value takes in ItemArray and in the typed Add method's argument list.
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
            ' Length limits on the string columns. qAssetAccType takes at most 3 characters and
            ' every Acc_Mst column at most 30; a longer string is refused when it is assigned.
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
            ' Returns a new detached row with the table's schema; it only becomes part of the
            ' table once it is passed to Addfn_GetMstAccGLCodeRow.
            Return CType(Me.NewRow,fn_GetMstAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this for every row it creates, which is what makes each row in
            ' this table a fn_GetMstAccGLCodeRow.
            Return New fn_GetMstAccGLCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds.
            Return GetType(fn_GetMstAccGLCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so the untyped RowChanged event fires before the typed
            ' one. The implicit event field is Nothing when no handler is attached, so the typed
            ' event arguments are only built when someone is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.fn_GetMstAccGLCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowChanged(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing runs before the change is applied, and an exception thrown by a handler
            ' propagates out of the call that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.fn_GetMstAccGLCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowChanging(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for deletion: the base event fires first, then the typed event, and
            ' only when it has subscribers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.fn_GetMstAccGLCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowDeleted(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row state changes, so handlers still see the values being
            ' removed.
            MyBase.OnRowDeleting(e)
            If (Not (Me.fn_GetMstAccGLCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent fn_GetMstAccGLCodeRowDeleting(Me, New fn_GetMstAccGLCodeRowChangeEvent(CType(e.Row,fn_GetMstAccGLCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefn_GetMstAccGLCodeRow(ByVal row As fn_GetMstAccGLCodeRow)
            ' Rows.Remove takes the row out of the table at once rather than marking it deleted,
            ' so no Deleted row remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Supplies the XML schema type for this table to serialization, as named by the
            ' XmlSchemaProviderAttribute convention. It also makes sure the dataset's schema is
            ' present in xs without adding an identical copy.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' Allows zero or more elements from the XML Schema namespace, so an inline schema may
            ' come before the data, with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one element from the diffgram namespace, which carries the table's
            ' rows.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table type name, so a reader
            ' can tie the XML back to this table class.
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
            ' A schema set may already hold schemas for this target namespace. Each one is written
            ' out and compared with the dataset schema byte for byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for each candidate so that only the current schema's bytes
                        ' are compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose written lengths differ cannot be identical, so the byte
                        ' loop runs only when both lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass. The loop stops at the end
                            ' of s1 or at the first byte that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return after a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when the namespace is absent from xs or no schema there matched byte for byte,
            ' so the dataset schema is added once.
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
        
        ''' <summary>
        ''' Private column fields. The matching read-only properties return them, so they must refer
        ''' to this table's columns before those properties are used.
        ''' </summary>
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnAcc_SettBankGL As Global.System.Data.DataColumn
        
        Private columnAcc_SettFXGainsGL As Global.System.Data.DataColumn
        
        Private columnAcc_SettGL As Global.System.Data.DataColumn
        
        Private columnAcc_SettCostGL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the columns are built as one
            ' initialization step, and the table name is set first.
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
            ' CaseSensitive is copied only when the source table overrides its dataset's value;
            ' otherwise this table keeps following its own dataset's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. As with case sensitivity, only a table-level
            ' override is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs from the dataset's, under the same rule.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Deserialization: the base restores the columns and data, then InitVars binds the
            ' private column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the bound column object, which can be used as an indexer key or for
                ' schema inspection.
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
                ' Equals Rows.Count. Browsable(false) hides the property from design-time property
                ' grids.
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
