' Two strongly typed tables inside the dsCALSAVOAccounting DataSet. fn_GetSettAccGLCodeDataTable
' holds rows of five string columns: qAssetAccType, limited to 3 characters, and four GL code
' strings limited to 30. Its columns are created once by InitClass and rebound by name through
' InitVars after Clone. Its NewRowFromBuilder makes every row the typed row class, which is what
' lets the indexer and the OnRow overrides cast rows safely, and each OnRow override calls the
' base handler before raising its own typed event. GetTypedTableSchema describes the table for XML
' serialization and adds the DataSet's schema to a schema set only when no byte-identical copy is
' already there. sp_GetMstAccGLCodeDataTable gets its table name in its constructors and exposes
' seventeen typed column accessors, a row count and an indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOAccounting
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class fn_GetSettAccGLCodeDataTable
            Inherits TypedTableBase(Of fn_GetSettAccGLCodeRow)
            
            ''' <summary>
            ''' Casts the row at a zero-based position to the typed row; this works because
            ''' NewRowFromBuilder creates typed rows. An index outside 0 to Count - 1 throws from
            ''' the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As fn_GetSettAccGLCodeRow
                Get
                    Return CType(Me.Rows(index),fn_GetSettAccGLCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is committed; handlers receive the typed
            ''' row and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowChanging As fn_GetSettAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base RowChanged event has fired.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowChanged As fn_GetSettAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, while the row's values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowDeleting As fn_GetSettAccGLCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetSettAccGLCodeRowDeleted As fn_GetSettAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that was created by this table's NewRow or Newfn_GetSettAccGLCodeRow;
            ''' Rows.Add throws if the row belongs to another table or is already in this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_GetSettAccGLCodeRow(ByVal row As fn_GetSettAccGLCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from five values, adds it to the table and returns it, so the caller
            ''' gets back the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_GetSettAccGLCodeRow(ByVal qAssetAccType As String, ByVal Acc_SettBankGL As String, ByVal Acc_SettFXGainsGL As String, ByVal Acc_SettGL As String, ByVal Acc_SettCostGL As String) As fn_GetSettAccGLCodeRow
                ' NewRow goes through NewRowFromBuilder, so this cast is valid; the row stays
                ' detached until it is added below.
                Dim rowfn_GetSettAccGLCodeRow As fn_GetSettAccGLCodeRow = CType(Me.NewRow,fn_GetSettAccGLCodeRow)
                ' Values must be listed in column creation order from InitClass: qAssetAccType,
                ' Acc_SettBankGL, Acc_SettFXGainsGL, Acc_SettGL, Acc_SettCostGL. Swapping two
                ' arguments stores each value in the wrong column without any error.
                Dim columnValuesArray() As Object = New Object() {qAssetAccType, Acc_SettBankGL, Acc_SettFXGainsGL, Acc_SettGL, Acc_SettCostGL}
                ' Each value is checked against its column here, so a value that breaks a column's
                ' MaxLength fails before the row is added.
                rowfn_GetSettAccGLCodeRow.ItemArray = columnValuesArray
                ' Adding raises the Changing and Changed events with the Add action through the
                ' OnRow overrides below.
                Me.Rows.Add(rowfn_GetSettAccGLCodeRow)
                Return rowfn_GetSettAccGLCodeRow
            End Function
            
            ''' <summary>
            ''' Returns an empty copy of the table with the same columns, typed as this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the instance through CreateInstance, so the cast to this
                ' class holds.
                Dim cln As fn_GetSettAccGLCodeDataTable = CType(MyBase.Clone,fn_GetSettAccGLCodeDataTable)
                ' Rebinds the column fields to the clone's own columns; without this the clone
                ' would have no column fields bound.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base DataTable whenever it needs a new instance, so Clone and Copy
                ' produce this typed class instead of a plain DataTable.
                Return New fn_GetSettAccGLCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column field by name in the current Columns collection. A name that is
            ''' not present leaves its field Nothing, so these names must match the ones used in
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnAcc_SettBankGL = MyBase.Columns("Acc_SettBankGL")
                Me.columnAcc_SettFXGainsGL = MyBase.Columns("Acc_SettFXGainsGL")
                Me.columnAcc_SettGL = MyBase.Columns("Acc_SettGL")
                Me.columnAcc_SettCostGL = MyBase.Columns("Acc_SettCostGL")
            End Sub
            
            ''' <summary>
            ''' Creates the five string columns in a fixed order. That order defines the positions
            ''' used by ItemArray in Addfn_GetSettAccGLCodeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnAcc_SettBankGL = New DataColumn("Acc_SettBankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettBankGL)
                Me.columnAcc_SettFXGainsGL = New DataColumn("Acc_SettFXGainsGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettFXGainsGL)
                Me.columnAcc_SettGL = New DataColumn("Acc_SettGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettGL)
                Me.columnAcc_SettCostGL = New DataColumn("Acc_SettCostGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_SettCostGL)
                ' Assigning a longer string fails. For example, a four-character qAssetAccType is
                ' rejected, while any GL code of up to 30 characters is accepted.
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnAcc_SettBankGL.MaxLength = 30
                Me.columnAcc_SettFXGainsGL.MaxLength = 30
                Me.columnAcc_SettGL.MaxLength = 30
                Me.columnAcc_SettCostGL.MaxLength = 30
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with column defaults; it is not in the table until it is
            ''' passed to Addfn_GetSettAccGLCodeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_GetSettAccGLCodeRow() As fn_GetSettAccGLCodeRow
                Return CType(Me.NewRow,fn_GetSettAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, through NewRow and during loads,
            ''' so every row in this table is the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New fn_GetSettAccGLCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so that row arrays it builds use that
            ''' type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(fn_GetSettAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before
            ''' subscribers of the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is checked so that the typed event
                ' arguments and the row cast are built only when a handler is attached.
                If (Not (Me.fn_GetSettAccGLCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowChanged(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, but it runs before the change is applied; an exception
            ''' from a handler stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_GetSettAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowChanging(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' When this runs, the row is already in the Deleted state, and reading its current
            ''' values throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_GetSettAccGLCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowDeleted(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so handlers can still read its values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_GetSettAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_GetSettAccGLCodeRowDeleting(Me, New fn_GetSettAccGLCodeRowChangeEvent(CType(e.Row,fn_GetSettAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once, so it leaves no
            ''' pending delete to send to a data source. The Deleting and Deleted events still fire.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_GetSettAccGLCodeRow(ByVal row As fn_GetSettAccGLCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table. The type is a sequence of any XML Schema
            ''' elements followed by one diffgram element, plus two fixed attributes. It also makes
            ''' sure the DataSet's own schema is present in the set passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema elements appear any
                ' number of times, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing namespace and tableTypeName lets a reader of the schema identify both the
                ' DataSet and the typed table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_GetSettAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the full DataSet schema, covering all of its tables and not just this one.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when the set already holds schemas with the same
                ' target namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the candidate schema once. Each existing schema is then
                        ' written into s2, which SetLength(0) empties before every write.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; only schemas of the same
                            ' length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte. For
                                ' example, if both streams are 500 bytes and differ at byte 120,
                                ' Position stops at 121, which is not 500, so the next schema is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding a second copy of the same
                                    ' namespace's declarations.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every path, including the early return
                        ' above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched byte for byte, or when none shared the
                ' target namespace.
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
            Inherits TypedTableBase(Of sp_GetMstAccGLCodeRow)
            
            ''' <summary>
            ''' Sets the table name, then creates the columns between BeginInit and EndInit so that
            ''' setup is treated as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name identifies the table in the DataSet's Tables collection and in
                ' serialized XML.
                Me.TableName = "sp_GetMstAccGLCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the owning DataSet, so values that
            ''' match keep following the DataSet. The source table must belong to a DataSet, or
            ''' reading table.DataSet fails. Columns are not copied and InitClass is not run here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their ToString names rather than by object
                ' reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from serialized data, and InitVars then
            ''' rebinds the column fields by name to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the bound column object, which callers can use in place of a column name
            ''' string; it is Nothing if its field has not been bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' This accessor and the ones after it, up to Acc_MstCrWTHTaxColumn, come in Dr/Cr
            ''' pairs, and each returns its bound column field in the same way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Acc_MstDrAmortAccreColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted until changes are accepted. Browsable(false)
            ''' hides this from property grids.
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
            ''' Casts the row at a zero-based position to sp_GetMstAccGLCodeRow; an index of Count
            ''' or above throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetMstAccGLCodeRow
                Get
                    Return CType(Me.Rows(index),sp_GetMstAccGLCodeRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
