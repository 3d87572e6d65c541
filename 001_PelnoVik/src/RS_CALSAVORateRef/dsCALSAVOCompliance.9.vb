' Defines two strongly typed tables inside the dsCALSAVOCompliance DataSet: one holding per-user,
' per-asset-class, per-company approval limits with an active flag and key-in audit fields, and
' one holding fund-group limit types with min, max and threshold values. Each table builds its
' columns and constraints once in InitClass, and InitVars then binds the typed column fields by
' name. Clone and deserialization skip InitClass, so they call InitVars to rebind those fields.
' Rows are created only through NewRowFromBuilder, which is why the add, find, index and event
' code can cast rows to the typed row class without checks. GetTypedTableSchema lets XML
' serialization describe a table as an inline schema plus a DiffGram, registering the DataSet
' schema once per schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCompliance
        Inherits System.Data.DataSet
        
        Partial Public Class _Limit_ApprovalLimitCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of _Limit_ApprovalLimitCalsavoRow)
            
            ''' <summary>
            ''' Adds a row made by New_Limit_ApprovalLimitCalsavoRow. The row must still be
            ''' detached, and it is checked against the key and non-null rules only at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. A failure while setting the values or
            ''' while adding leaves the table without the new row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_ApprovalLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String, ByVal ApprovalLimit As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_ApprovalLimitCalsavoRow
                Dim row_Limit_ApprovalLimitCalsavoRow As _Limit_ApprovalLimitCalsavoRow = CType(Me.NewRow,_Limit_ApprovalLimitCalsavoRow)
                ' The array order must match the column order added in InitClass. For example,
                ' ("u01", "EQ", "C01", 500000.0, True, today, "u01") fills qUserID,
                ' ComplianceAssetClass, qCompanyID, ApprovalLimit, ActiveFlag, KeyInDate and
                ' KeyInBy in that order.
                Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, qCompanyID, ApprovalLimit, ActiveFlag, KeyInDate, KeyInBy}
                row_Limit_ApprovalLimitCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the three-column primary key. A second row with the same user,
                ' asset class and company is rejected, so the table holds at most one limit per
                ' combination.
                Me.Rows.Add(row_Limit_ApprovalLimitCalsavoRow)
                Return row_Limit_ApprovalLimitCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass declares through Constraint1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUserIDComplianceAssetClassqCompanyID(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String) As _Limit_ApprovalLimitCalsavoRow
                ' The key values must be in constraint order: user, asset class, company. Find
                ' returns Nothing when no row matches, so callers must test the result before
                ' using it.
                Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, qCompanyID}),_Limit_ApprovalLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema but not the rows, and returns it as the typed table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As _Limit_ApprovalLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_ApprovalLimitCalsavoDataTable)
                ' The base clone rebuilds the column collection. InitVars looks each column up by
                ' name so the typed column fields point at the clone's own columns and not at this
                ' table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone calls this to make the new instance, so clones come out as this typed
            ''' class rather than as a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New _Limit_ApprovalLimitCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name from the existing Columns collection. A name with
            ''' no matching column leaves its field as Nothing, so column names here must stay
            ''' identical to those in InitClass.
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
            ''' Builds the seven columns in a fixed order that the value-array Add overload depends
            ''' on, then adds the key and the per-column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqUserID = New System.Data.DataColumn("qUserID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUserID)
                Me.columnComplianceAssetClass = New System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                Me.columnqCompanyID = New System.Data.DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnApprovalLimit = New System.Data.DataColumn("ApprovalLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovalLimit)
                Me.columnActiveFlag = New System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, and that is
                ' what Rows.Find in FindByqUserIDComplianceAssetClassqCompanyID searches.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnqCompanyID}, true))
                Me.columnqUserID.AllowDBNull = false
                ' A string longer than MaxLength is rejected when it is assigned. User and key-in
                ' IDs allow 50 characters, the asset class 10 and the company ID 5.
                Me.columnqUserID.MaxLength = 50
                Me.columnComplianceAssetClass.AllowDBNull = false
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                ' All seven columns are non-null, so a row cannot be added while any value,
                ' including the limit, flag or key-in date, is still DBNull.
                Me.columnApprovalLimit.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_ApprovalLimitCalsavoRow() As _Limit_ApprovalLimitCalsavoRow
                ' The returned row is detached. It is not counted, found or validated until it is
                ' passed to Add_Limit_ApprovalLimitCalsavoRow.
                Return CType(Me.NewRow,_Limit_ApprovalLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this for every new row. Because it always builds the typed row class,
            ''' the CType casts elsewhere in this table succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New _Limit_ApprovalLimitCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_Limit_ApprovalLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Each override calls the base handler first, so the untyped DataTable events fire
            ''' before the typed event, which carries the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent _Limit_ApprovalLimitCalsavoRowChanged(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _Limit_ApprovalLimitCalsavoRowChanging(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _Limit_ApprovalLimitCalsavoRowDeleted(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _Limit_ApprovalLimitCalsavoRowDeleting(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_ApprovalLimitCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Remove detaches the row at once instead of only marking it Deleted. The row is then
            ''' gone from both the count and Find, and no pending deletion is kept for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives XML serialization the schema type for this table: a lax sequence holding an
            ''' optional inline XML Schema followed by a required DiffGram, plus fixed attributes
            ''' naming the DataSet namespace and the table type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as an unbounded occurrence count, so any number of
                ' schema elements may come first.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A minimum of one makes the DiffGram element mandatory, because the table's rows
                ' travel in it.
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
                ' The whole DataSet schema is registered, not just this table's part, so every
                ' typed table of the DataSet resolves against the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set may already hold schemas for this namespace, for example when
                ' several tables of the same DataSet are described one after another. Only a
                ' byte-identical copy counts as already present.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each schema under the target namespace is written to s2 in turn and
                        ' compared with the serialized DataSet schema in s1.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps one candidate's bytes from
                            ' mixing into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are tested first, so most mismatches are found without
                            ' reading any bytes. Because the lengths then match, both streams
                            ' reach their end together.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. For two
                                ' 1200-byte schemas that first differ at byte 300, s1 stops at
                                ' position 301, so the test below fails and the next schema is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the set already
                                ' has this schema and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached only when no identical schema was found, so a differing schema with the
                ' same target namespace sits beside the new one.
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
            Inherits System.Data.TypedTableBase(Of _Limit_FundGrpLimitTypeRow)
            
            ''' <summary>
            ''' The XmlSchemaProvider attribute on this table points XML serialization at its
            ''' GetTypedTableSchema method. The parameterless constructor builds a standalone table
            ''' with its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Limit_FundGrpLimitType"
                ' Columns and constraints are added between BeginInit and EndInit, so the table
                ' finishes setup only after InitClass has added them all.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, never its columns or rows. The
            ''' source table must belong to a DataSet, because its settings are compared with that
            ''' DataSet's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source
                ' overrides its DataSet. Otherwise this table keeps inheriting them from whatever
                ' DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two culture objects with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and minimum capacity have no DataSet-level value to inherit, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores columns and rows
            ''' from the stream, so InitClass does not run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Rebinds the typed column fields to the restored columns. Without this the column
                ' properties below would return Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the DataColumn bound by InitClass or InitVars, so it
            ''' can be used to address a column without repeating its name as a string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundGrpCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundGrpCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Limit_MAXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLimit_MAX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Limit_MINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLimit_MIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresHoldColumn() As System.Data.DataColumn
                Get
                    Return Me.columnThresHold
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueFieldColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueField
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DenominatorColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDenominator
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DenoUDVColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDenoUDV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnActiveFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonStandardFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNonStandardFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitClassColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLimitClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEcoViewCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEcoViewCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers. It reports attached rows, including rows marked
            ''' Deleted that have not yet been accepted.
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
            ''' The index follows the Rows collection order, which is insertion order for attached
            ''' rows. An index outside 0 to Count - 1 throws instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpLimitTypeRow
                Get
                    Return CType(Me.Rows(index),_Limit_FundGrpLimitTypeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-change events for this table. Handlers get the row as
            ''' _Limit_FundGrpLimitTypeRow, so they need no cast.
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
            ''' Attaches a row made from this table. A row already in a table, or one that breaks a
            ''' column rule, is rejected when it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundGrpLimitTypeRow(ByVal row As _Limit_FundGrpLimitTypeRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
