' Defines strongly typed ADO.NET table classes for the dsCALSAVOAccounting DataSet: a table of
' transaction GL code columns and a table of master GL code columns, each holding short string
' columns. Columns are created once in InitClass, and InitVars re-binds the typed column fields by
' name whenever the schema comes from elsewhere (clone, deserialization), so the fields and the
' Columns collection stay in step. Row changes flow from the base DataTable overrides into typed
' events that carry the typed row. GetTypedTableSchema builds the table's XML schema description
' and adds the DataSet schema to the caller's schema set only when an identical one is not already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class fn_GetTrnAccGLCodeDataTable
            Inherits TypedTableBase(Of fn_GetTrnAccGLCodeRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still in the table, so handlers can still
            ''' read its values through the typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowDeleting As fn_GetTrnAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has processed the deletion.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event fn_GetTrnAccGLCodeRowDeleted As fn_GetTrnAccGLCodeRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or Newfn_GetTrnAccGLCodeRow and must not
            ''' already be in a table; otherwise the Rows collection throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addfn_GetTrnAccGLCodeRow(ByVal row As fn_GetTrnAccGLCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call; the thirteen parameters map to columns purely
            ''' by position, so their order must match the order InitClass adds the columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addfn_GetTrnAccGLCodeRow(ByVal qAssestAccType As String, ByVal Acc_TranSCControl As String, ByVal Acc_TranSCNetProceed As String, ByVal Acc_TranProceed As String, ByVal Acc_TranCapital As String, ByVal Acc_TranTI As String, ByVal Acc_TranGain As String, ByVal Acc_TranAmortAccre As String, ByVal Acc_TranPreAcq As String, ByVal Acc_TranExpenses As String, ByVal Acc_TranFXGnL As String, ByVal Acc_TranDbCust As String, ByVal Acc_TranCrCust As String) As fn_GetTrnAccGLCodeRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' always succeeds here.
                Dim rowfn_GetTrnAccGLCodeRow As fn_GetTrnAccGLCodeRow = CType(Me.NewRow,fn_GetTrnAccGLCodeRow)
                ' Position 0 is qAssestAccType, position 12 is Acc_TranCrCust; a Nothing argument
                ' takes the column default, which is DBNull because no default is set in
                ' InitClass.
                Dim columnValuesArray() As Object = New Object() {qAssestAccType, Acc_TranSCControl, Acc_TranSCNetProceed, Acc_TranProceed, Acc_TranCapital, Acc_TranTI, Acc_TranGain, Acc_TranAmortAccre, Acc_TranPreAcq, Acc_TranExpenses, Acc_TranFXGnL, Acc_TranDbCust, Acc_TranCrCust}
                ' Assigning ItemArray applies MaxLength, so a four-character qAssestAccType such
                ' as "ABCD" fails here against the limit of 3, before the row is ever added.
                rowfn_GetTrnAccGLCodeRow.ItemArray = columnValuesArray
                ' The row is added only after its values are set, so a single RowChanged event
                ' with action Add fires and carries the finished values.
                Me.Rows.Add(rowfn_GetTrnAccGLCodeRow)
                Return rowfn_GetTrnAccGLCodeRow
            End Function
            
            ''' <summary>
            ''' Returns a copy that has the same schema as this table, with its typed column fields
            ''' bound to the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new instance through CreateInstance, so it is already
                ' a fn_GetTrnAccGLCodeDataTable, but its column fields are still unset.
                Dim cln As fn_GetTrnAccGLCodeDataTable = CType(MyBase.Clone,fn_GetTrnAccGLCodeDataTable)
                ' Without this, the copy's typed column fields would stay Nothing and every typed
                ' accessor on the clone would fail.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh instance of the same type,
                ' as in Clone.
                Return New fn_GetTrnAccGLCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field to the column of the same name already in the Columns
            ''' collection; a name not found leaves its field as Nothing, so these names must match
            ''' InitClass exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the thirteen string columns and adds them in a fixed order, which is the
            ''' order Addfn_GetTrnAccGLCodeRow and ItemArray rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child XML element rather
                ' than an attribute.
                Me.columnqAssestAccType = New DataColumn("qAssestAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssestAccType)
                Me.columnAcc_TranSCControl = New DataColumn("Acc_TranSCControl", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranSCControl)
                Me.columnAcc_TranSCNetProceed = New DataColumn("Acc_TranSCNetProceed", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranSCNetProceed)
                Me.columnAcc_TranProceed = New DataColumn("Acc_TranProceed", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranProceed)
                Me.columnAcc_TranCapital = New DataColumn("Acc_TranCapital", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranCapital)
                Me.columnAcc_TranTI = New DataColumn("Acc_TranTI", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranTI)
                Me.columnAcc_TranGain = New DataColumn("Acc_TranGain", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranGain)
                Me.columnAcc_TranAmortAccre = New DataColumn("Acc_TranAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranAmortAccre)
                Me.columnAcc_TranPreAcq = New DataColumn("Acc_TranPreAcq", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranPreAcq)
                Me.columnAcc_TranExpenses = New DataColumn("Acc_TranExpenses", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranExpenses)
                Me.columnAcc_TranFXGnL = New DataColumn("Acc_TranFXGnL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranFXGnL)
                Me.columnAcc_TranDbCust = New DataColumn("Acc_TranDbCust", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranDbCust)
                Me.columnAcc_TranCrCust = New DataColumn("Acc_TranCrCust", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAcc_TranCrCust)
                ' The limits are enforced when values are assigned: qAssestAccType accepts at most
                ' 3 characters and every other column accepts at most 30, so a 31-character code
                ' is rejected.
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
            ''' Returns a detached row with this table's schema; it is not part of the table until
            ''' passed to Addfn_GetTrnAccGLCodeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newfn_GetTrnAccGLCodeRow() As fn_GetTrnAccGLCodeRow
                Return CType(Me.NewRow,fn_GetTrnAccGLCodeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base NewRow, so every row this table creates is a
                ' fn_GetTrnAccGLCodeRow.
                Return New fn_GetTrnAccGLCodeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable so that rows it creates
                ' internally use the same type.
                Return GetType(fn_GetTrnAccGLCodeRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first so the standard RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate so the typed event arguments are only
                ' allocated when someone is subscribed.
                If (Not (Me.fn_GetTrnAccGLCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowChanged(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, but it runs before the change is committed, so
            ''' handlers that throw stop the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowChanging(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deletion notification to subscribers of
            ''' fn_GetTrnAccGLCodeRowDeleted with the row cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowDeleted(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deleting notification to fn_GetTrnAccGLCodeRowDeleting, so
            ''' handlers see the row before it is removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.fn_GetTrnAccGLCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent fn_GetTrnAccGLCodeRowDeleting(Me, New fn_GetTrnAccGLCodeRowChangeEvent(CType(e.Row,fn_GetTrnAccGLCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts like Delete followed by AcceptChanges, so the row is dropped
            ''' outright and no Deleted row state is left for a later update; the deleting and
            ''' deleted events still fire.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removefn_GetTrnAccGLCodeRow(ByVal row As fn_GetTrnAccGLCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema complex type that describes this table and makes sure the
            ''' owning DataSet's schema is in the given schema set without adding a duplicate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace, with Decimal.MaxValue standing for unbounded.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where DataSet change-tracking data is written.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the typed table class name, so
                ' readers of the schema can tell which table type it describes.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "fn_GetTrnAccGLCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is serialized once into s1 and compared byte for byte with
                ' each schema that the set already holds for the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set has no schema for this namespace, the comparison is skipped and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the reference bytes for every comparison, while s2 is reused
                        ' for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate from being left behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check avoids a byte scan when sizes differ; for example,
                            ' a 900-byte candidate against an 880-byte reference is skipped at
                            ' once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together, so the loop stops
                                ' either at the end of s1 or at the first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present and the type is returned without
                                ' adding anything; a mismatch at any byte moves on to the next
                                ' candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, either because none existed for the
                ' namespace or because every candidate differed.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class fn_GetMstAccGLCodeDataTable
            Inherits TypedTableBase(Of fn_GetMstAccGLCodeRow)
            
            ''' <summary>
            ''' Creates an empty table named fn_GetMstAccGLCode with its columns built by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "fn_GetMstAccGLCode"
                ' BeginInit and EndInit bracket InitClass so the column setup is treated as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table without copying its columns or rows,
            ''' so the caller must add the schema separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' table.DataSet is read unconditionally below, so the source table must belong to
                ' a DataSet or these comparisons throw NullReferenceException.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so otherwise this table keeps inheriting from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, meaning by culture name.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns and rows from the serialized state;
            ''' InitVars then binds the typed column fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field bound by InitClass or InitVars, so it is
            ''' Nothing if no column of that name exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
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
            ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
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
            ''' Default indexer over Rows in their current order; an index outside 0 to Count - 1
            ''' throws from the Rows collection, and the cast relies on NewRowFromBuilder producing
            ''' typed rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As fn_GetMstAccGLCodeRow
                Get
                    Return CType(Me.Rows(index),fn_GetMstAccGLCodeRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
