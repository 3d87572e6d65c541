' Defines two strongly typed tables nested in the dsCALSAVOAccounting DataSet: one holding
' code/description pairs keyed by qGLCode, and one holding the numeric and descriptive columns of
' the spRptDEWithDist result. Each table overrides the base DataTable hooks so that NewRow builds
' its own typed row class and the base row-change notifications are re-raised as typed events.
' Tables are built either empty through InitClass, from an existing table's settings, or from
' serialized data. InitVars must run after any copy or restore so the private column fields point
' at the live columns. GetTypedTableSchema supplies the XML schema used when a table is
' serialized, adding the DataSet schema to the shared set at most once.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class pBoAAAGLChartCalsavoSelectForMJDataTable
            Inherits System.Data.TypedTableBase(Of pBoAAAGLChartCalsavoSelectForMJRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, carrying the row already cast to
            ''' the typed row class and the base action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowDeleting As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the deletion, with the same typed row and action as
            ''' the base notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowDeleted As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already filled; it must come from this table's NewRow, and
            ''' Rows.Add throws if qGLCode duplicates an existing key or a non-null column is left
            ''' empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAGLChartCalsavoSelectForMJRow(ByVal row As pBoAAAGLChartCalsavoSelectForMJRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, returning it so the caller can keep a
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAGLChartCalsavoSelectForMJRow(ByVal qGLCode As String, ByVal Description As String) As pBoAAAGLChartCalsavoSelectForMJRow
                ' The cast succeeds because NewRowFromBuilder makes NewRow produce the typed row
                ' class.
                Dim rowpBoAAAGLChartCalsavoSelectForMJRow As pBoAAAGLChartCalsavoSelectForMJRow = CType(Me.NewRow,pBoAAAGLChartCalsavoSelectForMJRow)
                ' Values are placed by column position, so the order must match InitClass: qGLCode
                ' first, then Description.
                Dim columnValuesArray() As Object = New Object() {qGLCode, Description}
                ' Assigning ItemArray enforces MaxLength, so a qGLCode longer than 6 characters,
                ' such as "1234567", throws here before the row is added.
                rowpBoAAAGLChartCalsavoSelectForMJRow.ItemArray = columnValuesArray
                ' Constraints are checked on add: a Nothing value fails AllowDBNull, and a code
                ' already in the table fails the primary key.
                Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectForMJRow)
                Return rowpBoAAAGLChartCalsavoSelectForMJRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its key and returns Nothing when no row has that code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqGLCode(ByVal qGLCode As String) As pBoAAAGLChartCalsavoSelectForMJRow
                ' Rows.Find works only because InitClass registers the qGLCode unique constraint
                ' as the primary key; the one-element array matches that single-column key.
                Return CType(Me.Rows.Find(New Object() {qGLCode}),pBoAAAGLChartCalsavoSelectForMJRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy with the same columns and constraints but no rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pBoAAAGLChartCalsavoSelectForMJDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectForMJDataTable)
                ' The base clone creates new column objects, so InitVars must rebind the column
                ' fields; without it the copy's fields would still point at the original table's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base table whenever it needs a fresh empty instance, as in Clone, so
            ''' copies keep the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pBoAAAGLChartCalsavoSelectForMJDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields by name to columns that already exist, for tables whose
            ''' columns came from cloning or deserialization rather than from InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A renamed column would leave this field Nothing, since the lookup is by exact
                ' column name.
                Me.columnqGLCode = MyBase.Columns("qGLCode")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch for a new empty table: two string columns and the key
            ''' constraint on qGLCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqGLCode = New System.Data.DataColumn("qGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' The final True makes this constraint the table's primary key, which
                ' FindByqGLCode depends on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqGLCode}, true))
                ' Together with the key above, every row must carry a distinct, non-null code of
                ' at most 6 characters.
                Me.columnqGLCode.AllowDBNull = false
                Me.columnqGLCode.Unique = true
                Me.columnqGLCode.MaxLength = 6
                ' Description is also required, so adding a row with an empty Description field is
                ' rejected.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that the caller fills and then passes to
            ''' AddpBoAAAGLChartCalsavoSelectForMJRow; it is not in the table until then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAGLChartCalsavoSelectForMJRow() As pBoAAAGLChartCalsavoSelectForMJRow
                Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectForMJRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every new row, which is why every row in this table is
            ''' of the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pBoAAAGLChartCalsavoSelectForMJRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class this table holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pBoAAAGLChartCalsavoSelectForMJRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so base RowChanged handlers run before the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast cannot fail, as every row in the table is created through
                ' NewRowFromBuilder.
                RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowChanged(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied, after the base RowChanging handlers have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowChanging(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base deletion notice as the typed Deleted event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowDeleted(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Forwards the base pre-deletion notice as the typed Deleting event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowDeleting(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove acts as Delete followed by AcceptChanges, so the row leaves the table at
            ''' once instead of staying in a Deleted state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAGLChartCalsavoSelectForMJRow(ByVal row As pBoAAAGLChartCalsavoSelectForMJRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table for XML serialization as a complex type that accepts schema and
            ''' diffgram content, and ensures the DataSet schema is present in the set xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and full schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Allows any number of elements from the XML Schema namespace, including none,
                ' validated only when a definition is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is used as an unbounded upper limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The diffgram block is required at least once, since MinOccurs is 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader check which DataSet namespace and table
                ' class the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pBoAAAGLChartCalsavoSelectForMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet, not just this table, is what gets added to xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already has schemas for this target namespace, each one is compared byte
                ' for byte with this DataSet's schema so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this DataSet's schema once; each candidate is written to s2 for
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 first is needed, or bytes from the previous candidate
                            ' would remain and the lengths would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot be the same schema, so the byte scan is
                            ' skipped.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while bytes match; it stops at
                                ' the end of s1 or at the first difference.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched; with 100-byte streams
                                ' that differ at byte 40, Position stops at 40, not 100, and the
                                ' next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal exit, so both streams are
                        ' always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when xs had none for this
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
        Partial Public Class spRptDEWithDistDataTable
            Inherits System.Data.TypedTableBase(Of spRptDEWithDistRow)
            
            ''' <summary>
            ''' Each private column field backs the matching read-only Column property; the
            ''' properties return whatever these fields hold.
            ''' </summary>
            Private columnqValDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnDE As System.Data.DataColumn
            
            Private columnUDI As System.Data.DataColumn
            
            Private columnYTDDE As System.Data.DataColumn
            
            Private columnFee As System.Data.DataColumn
            
            Private columnJournalFee As System.Data.DataColumn
            
            Private columnDistAmt As System.Data.DataColumn
            
            Private columnFundPrefix As System.Data.DataColumn
            
            Private columnFundDesc As System.Data.DataColumn
            
            Private columnTotalUnits As System.Data.DataColumn
            
            Private columnUnitsCreated As System.Data.DataColumn
            
            Private columnUnitsRedeem As System.Data.DataColumn
            
            Private columnUnitsReinvest As System.Data.DataColumn
            
            Private columnUnitsBonus As System.Data.DataColumn
            
            Private columnMngFee As System.Data.DataColumn
            
            Private columnTrusteeFee As System.Data.DataColumn
            
            Private columnExDistFeeAdj As System.Data.DataColumn
            
            Private columnRFee As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named spRptDEWithDist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRptDEWithDist"
                ' InitClass runs between BeginInit and EndInit, so the table finishes initializing
                ' only after all its setup is done.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table-level settings of an existing table, without its columns or rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, since its settings are compared with
                ' the DataSet's; a setting is copied only when the table overrides the DataSet
                ' value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores a table from serialized data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitClass
                ' is not called here.
                MyBase.New(info, context)
                ' Must follow the base restore, since InitVars needs the restored columns to
                ' exist.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqValDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDIColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUDI
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDDEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnYTDDE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnJournalFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDistAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundPrefix
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsCreatedColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitsCreated
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsRedeemColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitsRedeem
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsReinvestColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitsReinvest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitsBonus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMngFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDistFeeAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExDistFeeAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRFee
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers; it always equals Rows.Count.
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
            ''' Returns the row at a zero-based position; an index outside 0 to Count minus 1 throws
            ''' from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRptDEWithDistRow
                Get
                    Return CType(Me.Rows(index),spRptDEWithDistRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row in this table changes.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowChanging As spRptDEWithDistRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row in this table has changed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowChanged As spRptDEWithDistRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
