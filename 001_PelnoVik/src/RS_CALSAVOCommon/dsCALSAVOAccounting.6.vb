' Holds two typed tables nested in the dsCALSAVOAccounting DataSet: sp_GetMstAccGLCodeDataTable,
' whose InitClass builds seventeen string columns, and LorvoVexFeeAccrualTypeCalsavoDataTable,
' whose constructors and column accessors are shown. Rows come from NewRow, which DataTable routes
' through NewRowFromBuilder so that each row is the typed row class; the row is then filled by
' position and added to Rows. InitClass creates the column fields once, and InitVars rebinds them
' by name after Clone or deserialization, so both must use the same column names. Base row-change
' notifications are raised again as typed events, but only when a handler is attached.
' GetTypedTableSchema gives XML serialization a schema type and adds the DataSet schema to the
' caller's set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOCommon
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetMstAccGLCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetMstAccGLCodeRow)
            
            ''' <summary>
            ''' Typed form of RowChanging, raised from OnRowChanging after the base table has raised
            ''' its own untyped event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowChanging As sp_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Typed form of RowChanged, raised from OnRowChanged with the same row and action the
            ''' base event carried.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowChanged As sp_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Typed form of RowDeleting, raised while the deleted row's current values can still
            ''' be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowDeleting As sp_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Typed form of RowDeleted, raised after the row has been marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetMstAccGLCodeRowDeleted As sp_GetMstAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' The row must belong to this table, so it should come from Newsp_GetMstAccGLCodeRow.
            ''' DataRowCollection.Add throws for a row that already belongs to another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetMstAccGLCodeRow(ByVal row As sp_GetMstAccGLCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Arguments are assigned by position through ItemArray, so their order must match the
            ''' column order in InitClass. For example, the second argument lands in column index 1,
            ''' Acc_MstDrAmortAccre, and the last lands in Acc_MstCrWTHTax.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetMstAccGLCodeRow(ByVal qAssetAccType As String, ByVal Acc_MstDrAmortAccre As String, ByVal Acc_MstCrAmortAccre As String, ByVal Acc_MstDrStockGain As String, ByVal Acc_MstCrStockGain As String, ByVal Acc_MstDrUnFXGain As String, ByVal Acc_MstCrUnFXGain As String, ByVal Acc_MstDrAccInt As String, ByVal Acc_MstCrAccInt As String, ByVal Acc_MstDrDiminution As String, ByVal Acc_MstCrDiminution As String, ByVal Acc_MstDrAccIntFx As String, ByVal Acc_MstCrAccIntFx As String, ByVal Acc_MstDrAmortAccreFX As String, ByVal Acc_MstCrAmortAccreFX As String, ByVal Acc_MstDrWTHTax As String, ByVal Acc_MstCrWTHTax As String) As sp_GetMstAccGLCodeRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowsp_GetMstAccGLCodeRow As sp_GetMstAccGLCodeRow = CType(Me.NewRow,sp_GetMstAccGLCodeRow)
                Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_MstDrAmortAccre, Acc_MstCrAmortAccre, Acc_MstDrStockGain, Acc_MstCrStockGain, Acc_MstDrUnFXGain, Acc_MstCrUnFXGain, Acc_MstDrAccInt, Acc_MstCrAccInt, Acc_MstDrDiminution, Acc_MstCrDiminution, Acc_MstDrAccIntFx, Acc_MstCrAccIntFx, Acc_MstDrAmortAccreFX, Acc_MstCrAmortAccreFX, Acc_MstDrWTHTax, Acc_MstCrWTHTax}
                ' A Nothing element in ItemArray leaves that column at its default, which is
                ' DBNull because InitClass sets no DefaultValue. A string longer than the column's
                ' MaxLength throws, and the row is then never added.
                rowsp_GetMstAccGLCodeRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with action Add, which then
                ' reach the typed events through the overrides below.
                Me.Rows.Add(rowsp_GetMstAccGLCodeRow)
                Return rowsp_GetMstAccGLCodeRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows and builds its instance through
            ''' CreateInstance, so the cast to this class holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GetMstAccGLCodeDataTable = CType(MyBase.Clone,sp_GetMstAccGLCodeDataTable)
                ' InitVars binds the clone's column fields to the clone's own Columns collection
                ' by name, so its typed accessors do not point at columns of the source table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs an empty table of the same class, for
            ''' example inside Clone. Returning a plain DataTable would break the cast there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetMstAccGLCodeDataTable()
            End Function
            
            ''' <summary>
            ''' The DataColumnCollection indexer returns Nothing for a name it cannot find, so a
            ''' renamed column leaves its field as Nothing instead of failing here.
            ''' </summary>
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
                ' The order of these Add calls sets each column's ordinal, which the positional
                ' ItemArray in Addsp_GetMstAccGLCodeRow relies on. Every column is a String with
                ' no expression and is written as an XML element.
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
                ' MaxLength is 3 characters for qAssetAccType and 30 for each of the other sixteen
                ' columns. Assigning a longer string raises an ArgumentException, and the limits
                ' also appear as restrictions in the XML schema the DataSet writes.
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
            Public Function Newsp_GetMstAccGLCodeRow() As sp_GetMstAccGLCodeRow
                ' The row returned is detached: it has this table's columns but stays out of Rows
                ' until Addsp_GetMstAccGLCodeRow(row) is called.
                Return CType(Me.NewRow,sp_GetMstAccGLCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this, so every row this table creates is an sp_GetMstAccGLCodeRow,
                ' and each CType to that row type in this class depends on it.
                Return New sp_GetMstAccGLCodeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it allocates row arrays of this table's rows.
                Return GetType(sp_GetMstAccGLCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Calling the base first means handlers on the untyped RowChanged event run before
                ' the typed event below.
                MyBase.OnRowChanged(e)
                ' sp_GetMstAccGLCodeRowChangedEvent is the delegate field Visual Basic declares
                ' for the event. Testing it skips building the typed event arguments when nobody
                ' listens.
                If (Not (Me.sp_GetMstAccGLCodeRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so handlers can tell an Add from a
                    ' Change, Delete or Commit.
                    RaiseEvent sp_GetMstAccGLCodeRowChanged(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This runs before the change is applied to the row, so handlers see the row and
                ' the pending action rather than the finished result.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetMstAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowChanging(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is marked deleted, so reading its current values in a
                ' handler throws DeletedRowInaccessibleException. Only the original version
                ' remains readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetMstAccGLCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowDeleted(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row state has not changed yet, so handlers can still read the row's current
                ' values before the delete takes effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetMstAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetMstAccGLCodeRowDeleting(Me, New sp_GetMstAccGLCodeRowChangeEvent(CType(e.Row,sp_GetMstAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetMstAccGLCodeRow(ByVal row As sp_GetMstAccGLCodeRow)
                ' Rows.Remove takes the row out of the collection completely instead of leaving it
                ' marked Deleted. A later data adapter update therefore has no deleted row to
                ' send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned here tells XmlSerializer what the table's XML looks
                ' like: a schema followed by a diffgram, plus two fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its Namespace and its serializable schema;
                ' no data flows through it.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows any number of elements, including none, from the XML
                ' Schema namespace, which covers the inline schema written ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, which
                ' carries the rows. MaxOccurs is not set, so it keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which DataSet namespace
                ' and which typed table class the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetMstAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when the set already holds a schema for this
                ' target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each candidate with the
                        ' same target namespace is written to s2. The two byte streams are then
                        ' compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets it be reused for each candidate without leftover
                            ' bytes from a longer previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            ' For example, 1480 bytes against 1512 bytes moves straight to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams, so they advance
                                ' together. The loop ends at the first unequal pair or when s1 is
                                ' used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equals Length only if every byte matched. For example,
                                ' two 1480-byte schemas that agree throughout leave s1 at position
                                ' 1480, so the set already has this schema and it is not added
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' on a match, runs through every candidate, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no identical schema was found, including when the namespace
                ' was absent, so the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
            
            ''' <summary>
            ''' TableName is set before InitClass runs. BeginInit and EndInit bracket the column
            ''' setup so it is handled as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexFeeAccrualTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This builds an empty table from an existing one without copying columns or rows. The
            ''' source must belong to a DataSet, because the DataSet's settings are read for
            ''' comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when the source table overrides its DataSet's value.
                ' Otherwise the new table keeps taking that setting from whichever DataSet it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, "en-US" against "en-US" is
                ' equal, so no Locale is set, while "de-DE" against "en-US" copies the table's
                ' Locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars must follow so the typed column fields point at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each accessor returns the column field set by InitClass or InitVars. This gives
            ''' callers the DataColumn object for row indexing or schema changes without looking it
            ''' up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJournalDesc
                End Get
            End Property
            
            ''' <summary>
            ''' DebitGLCodeColumn and DebitAssetAccTypeColumn follow the same pattern, returning the
            ''' bound column field directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitAssetAccType
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
