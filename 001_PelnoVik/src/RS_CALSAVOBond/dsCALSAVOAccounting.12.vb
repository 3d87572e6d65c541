' Defines two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet, each
' holding string GL code columns alongside a qAssetAccType column: fn_GetSettAccGLCodeDataTable
' with five columns, and sp_GetMstAccGLCodeDataTable with paired Acc_MstDr and Acc_MstCr columns.
' InitClass creates the columns, and its order fixes the positions used when a row is filled from
' an array. InitVars re-reads the same columns by name after cloning or deserialization, so the
' cached column fields match the columns the table actually holds. Rows come out typed because
' NewRowFromBuilder supplies the row class that NewRow and the indexers cast to. The OnRow
' overrides let the base DataTable raise its events first and then re-raise them as typed events.
' GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema to a
' schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class fn_GetSettAccGLCodeDataTable
            Inherits System.Data.TypedTableBase(Of fn_GetSettAccGLCodeRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetSettAccGLCodeRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table a fn_GetSettAccGLCodeRow; an index outside 0 to Rows.Count - 1 throws
                    ' from the Rows collection.
                    Return CType(Me.Rows(index),fn_GetSettAccGLCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the OnRowChanging, OnRowChanged,
            ''' OnRowDeleting and OnRowDeleted overrides below, and only when at least one handler
            ''' is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowChanging As fn_GetSettAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowChanged As fn_GetSettAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowDeleting As fn_GetSettAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowDeleted As fn_GetSettAccGLCodeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_GetSettAccGLCodeRow(ByVal row As fn_GetSettAccGLCodeRow)
                ' The row should come from this table's NewRow or Newfn_GetSettAccGLCodeRow;
                ' adding a row that already belongs to a table makes DataRowCollection.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_GetSettAccGLCodeRow(ByVal qAssetAccType As String, ByVal Acc_SettBankGL As String, ByVal Acc_SettFXGainsGL As String, ByVal Acc_SettGL As String, ByVal Acc_SettCostGL As String) As fn_GetSettAccGLCodeRow
                ' NewRow goes through NewRowFromBuilder, so the row is typed and detached until
                ' the Add below.
                Dim rowfn_GetSettAccGLCodeRow As fn_GetSettAccGLCodeRow = CType(Me.NewRow,fn_GetSettAccGLCodeRow)
                ' Array order must match the column order in InitClass. For example, the first
                ' argument "ABC" lands in qAssetAccType, while "ABCD" would exceed its MaxLength
                ' of 3, and assigning ItemArray would throw.
                Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_SettBankGL, Acc_SettFXGainsGL, Acc_SettGL, Acc_SettCostGL}
                rowfn_GetSettAccGLCodeRow.ItemArray = columnValuesArray
                ' Adding fires OnRowChanging and OnRowChanged with action Add, so typed
                ' subscribers see the new row before it is returned.
                Me.Rows.Add(rowfn_GetSettAccGLCodeRow)
                Return rowfn_GetSettAccGLCodeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
                ' this typed class succeeds.
                Dim cln As fn_GetSettAccGLCodeDataTable = CType(MyBase.Clone,fn_GetSettAccGLCodeDataTable)
                ' InitVars looks the columns up by name in the copy, so the clone's column fields
                ' match the columns the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs an empty table of the same kind, for
                ' example from Clone, so copies stay fn_GetSettAccGLCodeDataTable instead of plain
                ' DataTable.
                Return New fn_GetSettAccGLCodeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A column name lookup returns Nothing when the name is absent, so any rename in
                ' InitClass must be repeated here, or the matching field silently becomes Nothing.
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnAcc_SettBankGL = MyBase.Columns("Acc_SettBankGL")
                Me.columnAcc_SettFXGainsGL = MyBase.Columns("Acc_SettFXGainsGL")
                Me.columnAcc_SettGL = MyBase.Columns("Acc_SettGL")
                Me.columnAcc_SettCostGL = MyBase.Columns("Acc_SettCostGL")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column creation order defines the ItemArray positions that
                ' Addfn_GetSettAccGLCodeRow relies on; MappingType.Element writes each value as an
                ' XML element, and the Nothing argument means the column has no expression.
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnAcc_SettBankGL = New DataColumn("Acc_SettBankGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettBankGL)
                Me.columnAcc_SettFXGainsGL = New DataColumn("Acc_SettFXGainsGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettFXGainsGL)
                Me.columnAcc_SettGL = New DataColumn("Acc_SettGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettGL)
                Me.columnAcc_SettCostGL = New DataColumn("Acc_SettCostGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettCostGL)
                ' These limits are enforced when a string is assigned: qAssetAccType accepts at
                ' most 3 characters and each GL column at most 30, and longer values throw instead
                ' of being truncated.
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnAcc_SettBankGL.MaxLength = 30
                Me.columnAcc_SettFXGainsGL.MaxLength = 30
                Me.columnAcc_SettGL.MaxLength = 30
                Me.columnAcc_SettCostGL.MaxLength = 30
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_GetSettAccGLCodeRow() As fn_GetSettAccGLCodeRow
                ' The returned row is detached; it is not counted or visible in Rows until passed
                ' to Addfn_GetSettAccGLCodeRow.
                Return CType(Me.NewRow,fn_GetSettAccGLCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, which is what makes every row in this table
                ' an instance of the typed row class.
                Return New fn_GetSettAccGLCodeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable so arrays of rows it creates
                ' use fn_GetSettAccGLCodeRow.
                Return GetType(fn_GetSettAccGLCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so plain DataTable.RowChanged handlers run before the
                ' typed event handlers.
                MyBase.OnRowChanged(e)
                ' fn_GetSettAccGLCodeRowChangedEvent is the hidden delegate field Visual Basic
                ' keeps for the event; testing it skips building event arguments when nobody
                ' listens.
                If (Not (Me.fn_GetSettAccGLCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowChanged(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The RowChanging handlers run before the change is committed, so an exception
                ' thrown by a handler here can stop the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_GetSettAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowChanging(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_GetSettAccGLCodeRowDeletedEvent) Is Nothing) Then
                    ' By now the row is in the Deleted state, so handlers can read its values only
                    ' through DataRowVersion.Original; a plain field read throws.
                    RaiseEvent fn_GetSettAccGLCodeRowDeleted(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row state changes, so handlers can still read the
                ' row's current values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_GetSettAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowDeleting(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_GetSettAccGLCodeRow(ByVal row As fn_GetSettAccGLCodeRow)
                ' Rows.Remove takes the row out at once instead of marking it Deleted, so no
                ' deleted row is left behind to be written back later.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type built here is what XmlSchemaProviderAttribute callers receive
                ' for this table: a sequence of two wildcards plus two fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema
                ' elements appear, including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires one diffgram element, since MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values pin the dataset namespace and the typed table name, so a
                ' reader can match the payload to this exact table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_GetSettAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this target namespace, they are compared
                ' byte by byte before a second copy is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 receives the dataset schema once; each candidate is written to s2 and
                        ' compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate so bytes from an earlier, longer
                            ' schema do not remain after the new write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter; only equal-length
                            ' schemas go to the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end. For
                                ' two 500-byte schemas that differ at index 200, it stops with
                                ' s1.Position at 201, not 500, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already in the set and only the type is
                                ' returned.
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
                ' Reached when the namespace was absent or no candidate matched byte for byte; in
                ' the latter case the set ends up with another schema for the same target
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetMstAccGLCodeDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetMstAccGLCodeRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, and BeginInit and EndInit
                ' bracket InitClass, so column setup runs in initialization mode.
                Me.TableName = "sp_GetMstAccGLCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where they differ from the
                ' source's DataSet, so values still matching the DataSet default are left to be
                ' inherited. This means table.DataSet must not be Nothing, or these reads fail.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally; no columns or rows are
                ' copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table, including its columns, from the
                ' serialized data, and InitVars then rebinds the column fields to those restored
                ' columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' Each column accessor returns the cached field, so it is only as current as
                    ' the last run of InitClass or InitVars.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrAmortAccreColumn() As DataColumn
                Get
                    ' From here on the accessors come in eight Acc_MstDr and Acc_MstCr pairs
                    ' sharing the same suffix, each returning its own cached column field.
                    Return Me.columnAcc_MstDrAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrStockGainColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrStockGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrStockGainColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrStockGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrUnFXGainColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrUnFXGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrUnFXGainColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrUnFXGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrAccIntColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrAccIntColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrDiminutionColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrDiminutionColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstDrWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstCrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnAcc_MstCrWTHTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted whose deletion has not been accepted
                    ' yet; Browsable(false) keeps the property out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetMstAccGLCodeRow
                Get
                    ' As in the other table, the cast holds because this table creates only
                    ' sp_GetMstAccGLCodeRow rows; an index outside 0 to Count - 1 throws from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),sp_GetMstAccGLCodeRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
