' Typed ADO.NET tables nested in the dsCALSAVOAccounting DataSet, each holding account code values
' as string columns. In fn_GetTrnAccGLCodeDataTable, InitClass creates thirteen columns in a fixed
' order with length limits, and InitVars later rebinds the cached column fields by name after
' Clone or deserialization. Rows are made with Newfn_GetTrnAccGLCodeRow or built from values by
' the Addfn_GetTrnAccGLCodeRow overload, and the row-change overrides pass each base notification
' on as a typed event. GetTypedTableSchema supplies the XML schema type and adds the DataSet
' schema to the caller's set only when an identical copy is not already there.
' fn_GetMstAccGLCodeDataTable keeps seventeen cached column fields and exposes them, along with
' the row count and an index lookup, through read-only properties.
Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_GetTrnAccGLCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of fn_GetTrnAccGLCodeRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handler has run, carrying the row cast to
            ''' fn_GetTrnAccGLCodeRow and the DataRowAction; it fires only when at least one handler
            ''' is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowDeleting As fn_GetTrnAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base table has processed the deletion, with the
            ''' same typed row and action as the Deleting event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowDeleted As fn_GetTrnAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already made with Newfn_GetTrnAccGLCodeRow and filled;
            ''' Rows.Add throws an ArgumentException if the row belongs to another table or is
            ''' already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_GetTrnAccGLCodeRow(ByVal row As fn_GetTrnAccGLCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from thirteen values in one call; the parameters are
            ''' assigned by position, so their order must stay the same as the order in which
            ''' InitClass adds the columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_GetTrnAccGLCodeRow(ByVal qAssestAccType As String, ByVal Acc_TranSCControl As String, ByVal Acc_TranSCNetProceed As String, ByVal Acc_TranProceed As String, ByVal Acc_TranCapital As String, ByVal Acc_TranTI As String, ByVal Acc_TranGain As String, ByVal Acc_TranAmortAccre As String, ByVal Acc_TranPreAcq As String, ByVal Acc_TranExpenses As String, ByVal Acc_TranFXGnL As String, ByVal Acc_TranDbCust As String, ByVal Acc_TranCrCust As String) As fn_GetTrnAccGLCodeRow
                ' NewRow gives a detached row whose columns are at their defaults, and it is cast
                ' to the typed row through NewRowFromBuilder.
                Dim rowfn_GetTrnAccGLCodeRow As fn_GetTrnAccGLCodeRow = CType(Me.NewRow,fn_GetTrnAccGLCodeRow)
                ' Each array slot maps to the column at the same index, so the first value lands
                ' in qAssestAccType and the last in Acc_TranCrCust; a Nothing element leaves that
                ' column at its default value.
                Dim columnValuesArray() As Object = New Object() {qAssestAccType, Acc_TranSCControl, Acc_TranSCNetProceed, Acc_TranProceed, Acc_TranCapital, Acc_TranTI, Acc_TranGain, Acc_TranAmortAccre, Acc_TranPreAcq, Acc_TranExpenses, Acc_TranFXGnL, Acc_TranDbCust, Acc_TranCrCust}
                ' The values are set while the row is still detached, so the MaxLength checks run
                ' here; for example, a four-character qAssestAccType such as "ABCD" exceeds the
                ' limit of 3 and throws before anything is added to the table.
                rowfn_GetTrnAccGLCodeRow.ItemArray = columnValuesArray
                ' Only a row that took all its values without error reaches the table, which then
                ' raises the Changing and Changed notifications with the Add action.
                Me.Rows.Add(rowfn_GetTrnAccGLCodeRow)
                Return rowfn_GetTrnAccGLCodeRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a fresh instance obtained through
            ''' CreateInstance, but that instance's cached column fields are still Nothing until
            ''' InitVars binds them to the copied columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast succeeds only because CreateInstance returns this typed class and not a
                ' plain DataTable.
                Dim cln As fn_GetTrnAccGLCodeDataTable = CType(MyBase.Clone,fn_GetTrnAccGLCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base Clone and Copy logic so that copies of this table keep the typed
            ''' class and its typed members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New fn_GetTrnAccGLCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing Columns collection, for tables whose
            ''' columns were created elsewhere; a name that is not found leaves its field as
            ''' Nothing, so these names must match the ones used in InitClass.
            ''' </summary>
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
            
            ''' <summary>
            ''' Creates all thirteen columns as String columns mapped as XML elements, so each value
            ''' is written as a child element when the table is serialized; the order of the Add
            ''' calls sets the column indexes that ItemArray relies on.
            ''' </summary>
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
                ' Length limits are enforced when a value is assigned: qAssestAccType accepts at
                ' most 3 characters and every other column at most 30, and a longer string raises
                ' an ArgumentException.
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
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not counted in Rows until it
            ''' is passed to Addfn_GetTrnAccGLCodeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_GetTrnAccGLCodeRow() As fn_GetTrnAccGLCodeRow
                Return CType(Me.NewRow,fn_GetTrnAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to create each row, and returning the typed row here
            ''' makes the CType casts in Newfn_GetTrnAccGLCodeRow and the Add overload succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New fn_GetTrnAccGLCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it creates, so the type of rows it produces
            ''' matches NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(fn_GetTrnAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the untyped RowChanged event fires before the typed
            ''' one; the typed event is raised only when a handler is attached, and e.Action tells
            ''' listeners whether the row was added, changed, committed or rolled back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowChanged(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied, with the same typed row and action, after the base
            ''' RowChanging notification.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowChanging(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base RowDeleted notification as the typed Deleted event, only when
            ''' there are subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowDeleted(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base RowDeleting notification as the typed Deleting event before the
            ''' row is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowDeleting(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so the row disappears
            ''' without being kept in the Deleted state that an update pass would look for.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_GetTrnAccGLCodeRow(ByVal row As fn_GetTrnAccGLCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute, so XML serialization calls it to describe
            ''' this table type; it returns a complex type that wraps any schema content and a
            ''' diffgram, and it makes sure the DataSet's schema is in the caller's set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created here only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' so inline schema content can come first; ProcessContents Lax validates them only
                ' when a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the object model's way of writing maxOccurs as unbounded,
                ' and MinOccurs 0 makes the inline schema optional.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace
                ' and, with MaxOccurs left at its default of 1, allows exactly one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, the DataSet namespace and the table type
                ' name, so a reader can tell which typed table a serialized payload belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_GetTrnAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's full schema, whose target namespace is the key used to look for an
                ' existing copy in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this target namespace, each one is compared
                ' byte for byte with the DataSet schema, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, while s2 is cleared and
                        ' rewritten for each candidate so that stale bytes from an earlier, longer
                        ' schema cannot affect the comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading it; for
                            ' example, a candidate of 1180 bytes is skipped at once when s1 holds
                            ' 1200.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing the schemas left their
                                ' positions at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams and the loop stops at
                                ' the first difference, so s1 reaches its end only when every byte
                                ' matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match means xs already contains this exact schema, so the
                                ' type is returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace exists in the set, or none of
                ' them matched byte for byte.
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
            
            ''' <summary>
            ''' Cached column objects filled by InitClass in the parameterless constructor and by
            ''' InitVars after deserialization; the typed column properties below return these
            ''' fields directly instead of looking columns up by name.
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
            
            ''' <summary>
            ''' The parameterless constructor sets the table name first and then builds the columns
            ''' between BeginInit and EndInit, so column setup is completed as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "fn_GetMstAccGLCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table without its columns or
            ''' rows; table must belong to a DataSet, because each setting is compared with that
            ''' DataSet's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's, so settings the source table only inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so a table set to "fr-FR" inside an
                ' "en-US" DataSet keeps its own locale, while one with the same name as its
                ' DataSet does not set Locale at all.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from serialized data: the base constructor restores
            ''' the columns and rows, and InitVars then fills the cached column fields, which
            ''' InitClass never set on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the qAssetAccType column object, for example for expressions, sorting or
            ''' binding, without a lookup by name.
            ''' </summary>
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
            
            ''' <summary>
            ''' Equals Rows.Count and counts rows in every state, including rows marked deleted but
            ''' not yet accepted; Browsable(false) hides it from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based typed indexer over Rows; with a Count of 3, an index of 3 raises an
            ''' IndexOutOfRangeException and 2 returns the last row, cast to fn_GetMstAccGLCodeRow.
            ''' </summary>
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
