' Defines strongly typed in-memory tables for a compliance DataSet: one holds approval limits
' keyed by user, compliance asset class and company, and the other holds fund-group limit types.
' The first table builds its columns and composite-key constraint in InitClass. InitVars re-binds
' the typed column fields by name whenever the table is produced another way, such as by cloning,
' so each field points at a column the instance really owns. Rows come from NewRow, which the
' NewRowFromBuilder override turns into the typed row class; they are filled by column position
' through ItemArray and then added to Rows. Base row change and delete notifications are re-raised
' as typed events carrying the typed row. GetTypedTableSchema supplies the XML schema for
' serialization and merges the whole DataSet schema into the caller's schema set unless a matching
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_ApprovalLimitCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_ApprovalLimitCalsavoRow)
            
            ''' <summary>
            ''' Adds a row built earlier with New_Limit_ApprovalLimitCalsavoRow or NewRow.
            ''' DataRowCollection.Add throws if the row already belongs to a table, if a
            ''' non-nullable column is still DBNull, or if its qUserID, ComplianceAssetClass and
            ''' qCompanyID combination is already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call and returns it. For example, passing
            ''' ("U1", "EQ", "C01", 100000, True, someDate, "U1") stores a row keyed ("U1", "EQ",
            ''' "C01"). A second call with those same three key strings throws from the unique
            ''' constraint, and the earlier row stays unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_ApprovalLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String, ByVal ApprovalLimit As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_ApprovalLimitCalsavoRow
                Dim row_ApprovalLimitCalsavoRow As _Limit_ApprovalLimitCalsavoRow = CType(Me.NewRow,_Limit_ApprovalLimitCalsavoRow)
                ' Positions in this array map to column ordinals in the order InitClass adds the
                ' columns. If a column is inserted or reordered there without matching this array,
                ' values land in the wrong columns or fail conversion, for example a string going
                ' into the Double ApprovalLimit column.
                Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, qCompanyID, ApprovalLimit, ActiveFlag, KeyInDate, KeyInBy}
                row_ApprovalLimitCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked only at this point. If Rows.Add throws, the row built
                ' above stays detached and is never returned.
                Me.Rows.Add(row_ApprovalLimitCalsavoRow)
                Return row_ApprovalLimitCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the primary key set up by Constraint1. The three values must
            ''' be given in key order: user, asset class, then company. If no row matches, Rows.Find
            ''' returns Nothing, and the CType passes that Nothing through to the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUserIDComplianceAssetClassqCompanyID(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String) As _Limit_ApprovalLimitCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, qCompanyID}),_Limit_ApprovalLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance.
            ''' InitVars then points the typed column fields at the clone's own columns, so
            ''' accessors on the clone never hand back columns of the original table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _Limit_ApprovalLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_ApprovalLimitCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a blank table of the same concrete
            ''' type, such as during Clone. That is why the clone in the method above can be cast
            ''' back to this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_ApprovalLimitCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each typed column field by name. If a name here drifts from the name given in
            ''' InitClass, Columns(name) yields Nothing, and any later use of that field fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqUserID = MyBase.Columns("qUserID")
                Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnApprovalLimit = MyBase.Columns("ApprovalLimit")
                Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the table schema. The order of the Columns.Add calls fixes each column's
            ''' ordinal, which the value-taking Add overload depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqUserID = New DataColumn("qUserID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUserID)
                Me.columnComplianceAssetClass = New DataColumn("ComplianceAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnApprovalLimit = New DataColumn("ApprovalLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovalLimit)
                Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this three-column unique constraint the table's PrimaryKey.
                ' That is what lets Rows.Find search by user, asset class and company. It also
                ' means no two rows may share the same triple.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnqCompanyID}, true))
                ' None of the seven columns accepts DBNull, so every field must be set before a
                ' row is added. MaxLength applies to the string columns: 50 for qUserID and
                ' KeyInBy, 10 for ComplianceAssetClass and 5 for qCompanyID. Setting qCompanyID to
                ' a six-character value such as "ABCDEF" therefore throws.
                Me.columnqUserID.AllowDBNull = false
                Me.columnqUserID.MaxLength = 50
                Me.columnComplianceAssetClass.AllowDBNull = false
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                Me.columnApprovalLimit.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that uses this table's schema. Set its fields, then
            ''' pass it to Add_Limit_ApprovalLimitCalsavoRow. The row is not in Rows until that
            ''' call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_ApprovalLimitCalsavoRow() As _Limit_ApprovalLimitCalsavoRow
                Return CType(Me.NewRow,_Limit_ApprovalLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Because this returns the typed row, NewRow and the CType casts elsewhere always
                ' get a _Limit_ApprovalLimitCalsavoRow.
                Return New _Limit_ApprovalLimitCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table produces. The base class uses it when
            ''' it needs a typed array of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_ApprovalLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event fires. The row and its DataRowAction are passed on unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_ApprovalLimitCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_ApprovalLimitCalsavoRowChanged(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a proposed change is committed, with the typed row and the pending
            ''' action. The base RowChanging handlers run ahead of it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_ApprovalLimitCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_ApprovalLimitCalsavoRowChanging(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row has been marked deleted. The cast still succeeds because every
            ''' row of this table is created through NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_ApprovalLimitCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_ApprovalLimitCalsavoRowDeleted(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, after the base RowDeleting handlers have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_ApprovalLimitCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_ApprovalLimitCalsavoRowDeleting(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which only
            ''' marks it. Because of this, no deleted-row state remains for a data adapter to send
            ''' back to the database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema hook named by the XmlSchemaProvider attribute. It returns a complex type made
            ''' of a lax XML Schema wildcard followed by a diffgram wildcard, plus fixed attributes
            ''' naming the DataSet namespace and this table type. As a side effect, it places the
            ''' full DataSet schema into xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This temporary DataSet is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard may occur zero times. Decimal.MaxValue serves as the
                ' unbounded upper limit. The second wildcard keeps the default MaxOccurs of one,
                ' so with MinOccurs of one it occurs exactly once.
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
                attribute2.FixedValue = "_Limit_ApprovalLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when xs already holds schemas for the DataSet's target
                ' namespace. Otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate schema is
                        ' serialized into s2, which is cleared with SetLength(0) before every
                        ' write.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips candidates that cannot match without
                            ' reading any bytes. Both positions are then rewound for the
                            ' byte-by-byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The scan reads one byte from each stream per pass and stops at
                                ' the end of s1 or at the first unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the schema is treated
                                ' as already present. The method returns without adding it, so xs
                                ' gets no second copy of the same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or when no candidate passed the
                ' comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_FundGrpLimitTypeDataTable
            Inherits TypedTableBase(Of _Limit_FundGrpLimitTypeRow)
            
            ''' <summary>
            ''' The table name is set before InitClass runs. BeginInit and EndInit bracket the
            ''' column and constraint setup so the table finishes initializing once, after the
            ''' schema is complete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_FundGrpLimitType"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. table.DataSet must not be
            ''' Nothing, because its properties are read directly. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the DataSet's values, so settings
            ''' the table merely inherits stay inherited. This constructor creates no columns
            ''' itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' The base serialization constructor restores the columns from the serialized data.
            ''' InitVars then reattaches the typed column fields to those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each of these column accessors returns a cached DataColumn field. The field is only
            ''' as current as the last time the fields were bound, and it is Nothing before then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundGrpCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Limit_MAXColumn() As DataColumn
                Get
                    Return Me.columnLimit_MAX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Limit_MINColumn() As DataColumn
                Get
                    Return Me.columnLimit_MIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresHoldColumn() As DataColumn
                Get
                    Return Me.columnThresHold
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueFieldColumn() As DataColumn
                Get
                    Return Me.columnValueField
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DenominatorColumn() As DataColumn
                Get
                    Return Me.columnDenominator
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DenoUDVColumn() As DataColumn
                Get
                    Return Me.columnDenoUDV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As DataColumn
                Get
                    Return Me.columnActiveFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonStandardFlagColumn() As DataColumn
                Get
                    Return Me.columnNonStandardFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitClassColumn() As DataColumn
                Get
                    Return Me.columnLimitClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEcoViewCodeColumn() As DataColumn
                Get
                    Return Me.columnqEcoViewCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. The Browsable(false) attribute hides it from designer property
            ''' grids.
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
            ''' Uses a zero-based index into Rows, and an index out of range throws from the row
            ''' collection. The cast relies on this table creating only typed rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpLimitTypeRow
                Get
                    Return CType(Me.Rows(index),_Limit_FundGrpLimitTypeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. Each one carries the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpLimitTypeRowChanging As _Limit_FundGrpLimitTypeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpLimitTypeRowChanged As _Limit_FundGrpLimitTypeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpLimitTypeRowDeleting As _Limit_FundGrpLimitTypeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundGrpLimitTypeRowDeleted As _Limit_FundGrpLimitTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a prebuilt typed row. It follows the same rules as the other table's Add
            ''' overload: the row must be detached and must satisfy the table's constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundGrpLimitTypeRow(ByVal row As _Limit_FundGrpLimitTypeRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
