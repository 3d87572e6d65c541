' Declares part of the typed DataSet DsProAgyBo and two of its nested typed tables.
' _AgentMasterSpecialCalsavoDataTable holds rows keyed by four string columns under a primary-key
' unique constraint; it wraps DataTable.Rows with typed add, find and remove calls, and turns the
' base row-change hooks into typed events. Its column fields are set either by InitClass, which
' builds a fresh schema, or by InitVars, which looks up existing columns by name after a clone or
' deserialization; the column accessors return Nothing until one of them has run.
' GetTypedTableSchema supplies the XML schema used for serialization and adds the dataset schema
' to the caller's set unless a byte-identical copy is already there.
' spGetAgentAccountCommSumDataTable declares its column fields and constructors, and exposes
' accessors for those columns.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class _AgentMasterSpecialCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of _AgentMasterSpecialCalsavoRow)
            
            ''' <summary>
            ''' Returns the field set by InitClass or InitVars, so it is Nothing on an instance
            ''' where neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted that have not yet been accepted, so this
            ''' can exceed the number of live rows. Browsable(false) hides it from designer property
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
            ''' Takes a zero-based index, and an index outside 0..Count-1 throws from the row
            ''' collection. The cast holds because NewRowFromBuilder only ever creates
            ''' _AgentMasterSpecialCalsavoRow instances for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentMasterSpecialCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentMasterSpecialCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging, before a change is committed to the row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMasterSpecialCalsavoRowChanging As _AgentMasterSpecialCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMasterSpecialCalsavoRowChanged As _AgentMasterSpecialCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its values. The Deleted event
            ''' below fires after the row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMasterSpecialCalsavoRowDeleting As _AgentMasterSpecialCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMasterSpecialCalsavoRowDeleted As _AgentMasterSpecialCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add also checks the four-column primary key and the non-null rules, so a
            ''' duplicate key or a missing required value throws and leaves the row detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentMasterSpecialCalsavoRow(ByVal row As _AgentMasterSpecialCalsavoRow)
                ' The row must come from this table's New_AgentMasterSpecialCalsavoRow. A row that
                ' already belongs to a table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Argument order must match the column order built in InitClass, because the values
            ''' are assigned by position through ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentMasterSpecialCalsavoRow(ByVal qCommAssetClass As String, ByVal FundCommCat As String, ByVal qAgentCode As String, ByVal qSubAgentCode As String, ByVal AgencySharingRate As Double, ByVal OverrideRate As Decimal, ByVal OvrCalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentMasterSpecialCalsavoRow
                ' NewRow goes through NewRowFromBuilder, which returns the typed row that this
                ' cast expects.
                Dim row_AgentMasterSpecialCalsavoRow As _AgentMasterSpecialCalsavoRow = CType(Me.NewRow,_AgentMasterSpecialCalsavoRow)
                ' Position decides the target column. For example, index 4 goes to
                ' AgencySharingRate (Double) and index 5 goes to OverrideRate (Decimal), so
                ' swapping two arguments puts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qCommAssetClass, FundCommCat, qAgentCode, qSubAgentCode, AgencySharingRate, OverrideRate, OvrCalcBasis, KeyInBy, KeyInDate}
                ' Each value is converted to its column's type here, so a value that cannot
                ' convert throws before the row ever reaches the table.
                row_AgentMasterSpecialCalsavoRow.ItemArray = columnValuesArray
                ' This is where uniqueness of (qCommAssetClass, FundCommCat, qAgentCode,
                ' qSubAgentCode) is enforced. A second row with the same four values throws a
                ' ConstraintException.
                Me.Rows.Add(row_AgentMasterSpecialCalsavoRow)
                ' The returned row is already attached to this table, so the caller can edit it in
                ' place.
                Return row_AgentMasterSpecialCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCommAssetClassFundCommCatqAgentCodeqSubAgentCode(ByVal qCommAssetClass As String, ByVal FundCommCat As String, ByVal qAgentCode As String, ByVal qSubAgentCode As String) As _AgentMasterSpecialCalsavoRow
                ' Rows.Find works only because InitClass marks Constraint1 as the primary key. The
                ' key values must be given in that constraint's column order. With no matching
                ' row, Find returns Nothing and the cast passes it through. String matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qCommAssetClass, FundCommCat, qAgentCode, qSubAgentCode}),_AgentMasterSpecialCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance, but the typed column fields of that copy start empty. InitVars
                ' rebinds them to the copied columns by name.
                Dim cln As _AgentMasterSpecialCalsavoDataTable = CType(MyBase.Clone,_AgentMasterSpecialCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this when it needs a new instance (for example in Clone),
                ' so copies keep this typed class rather than a plain DataTable.
                Return New _AgentMasterSpecialCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnFundCommCat = MyBase.Columns("FundCommCat")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqSubAgentCode = MyBase.Columns("qSubAgentCode")
                Me.columnAgencySharingRate = MyBase.Columns("AgencySharingRate")
                Me.columnOverrideRate = MyBase.Columns("OverrideRate")
                Me.columnOvrCalcBasis = MyBase.Columns("OvrCalcBasis")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of Columns.Add calls fixes each column's ordinal. The typed Add method
                ' and ItemArray rely on this order, so reordering these calls shifts every
                ' positional value.
                Me.columnqCommAssetClass = New System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnFundCommCat = New System.Data.DataColumn("FundCommCat", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCommCat)
                Me.columnqAgentCode = New System.Data.DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqSubAgentCode = New System.Data.DataColumn("qSubAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentCode)
                ' AgencySharingRate is a Double while OverrideRate is a Decimal. Arguments passed
                ' to Add_AgentMasterSpecialCalsavoRow must fit these types.
                Me.columnAgencySharingRate = New System.Data.DataColumn("AgencySharingRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgencySharingRate)
                Me.columnOverrideRate = New System.Data.DataColumn("OverrideRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideRate)
                Me.columnOvrCalcBasis = New System.Data.DataColumn("OvrCalcBasis", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrCalcBasis)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing true makes Constraint1 the table's PrimaryKey as well as a uniqueness
                ' rule, and that key is what Rows.Find searches.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqCommAssetClass, Me.columnFundCommCat, Me.columnqAgentCode, Me.columnqSubAgentCode}, true))
                ' Every column in this table is required. MaxLength caps string length: for
                ' example, an 11-character qCommAssetClass breaks the 10-character limit and is
                ' rejected.
                Me.columnqCommAssetClass.AllowDBNull = false
                Me.columnqCommAssetClass.MaxLength = 10
                Me.columnFundCommCat.AllowDBNull = false
                Me.columnFundCommCat.MaxLength = 100
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqSubAgentCode.AllowDBNull = false
                Me.columnqSubAgentCode.MaxLength = 15
                Me.columnAgencySharingRate.AllowDBNull = false
                Me.columnOverrideRate.AllowDBNull = false
                Me.columnOvrCalcBasis.AllowDBNull = false
                Me.columnOvrCalcBasis.MaxLength = 10
                ' KeyInBy allows up to 50 characters, and KeyInDate, like every other column here,
                ' cannot be DBNull.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentMasterSpecialCalsavoRow() As _AgentMasterSpecialCalsavoRow
                ' The new row is detached. It takes part in constraints and events only after it
                ' is passed to Add_AgentMasterSpecialCalsavoRow.
                Return CType(Me.NewRow,_AgentMasterSpecialCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Called by the base NewRow. Building the typed row here is what makes every row
                ' cast in this class valid.
                Return New _AgentMasterSpecialCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays for
                ' this table.
                Return GetType(_AgentMasterSpecialCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the plain DataTable RowChanged subscribers are
                ' notified before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The check reads the event's backing field and skips building the event argument
                ' when no handler is attached.
                If (Not (Me._AgentMasterSpecialCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentMasterSpecialCalsavoRowChanged(Me, New _AgentMasterSpecialCalsavoRowChangeEvent(CType(e.Row,_AgentMasterSpecialCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied. A handler that throws therefore stops the
                ' change from being committed.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentMasterSpecialCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentMasterSpecialCalsavoRowChanging(Me, New _AgentMasterSpecialCalsavoRowChangeEvent(CType(e.Row,_AgentMasterSpecialCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is marked Deleted, so handlers that read its
                ' current values get an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentMasterSpecialCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentMasterSpecialCalsavoRowDeleted(Me, New _AgentMasterSpecialCalsavoRowChangeEvent(CType(e.Row,_AgentMasterSpecialCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentMasterSpecialCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentMasterSpecialCalsavoRowDeleting(Me, New _AgentMasterSpecialCalsavoRowChangeEvent(CType(e.Row,_AgentMasterSpecialCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentMasterSpecialCalsavoRow(ByVal row As _AgentMasterSpecialCalsavoRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending deletion is left for a later update to pick up.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the type returned to the XML serializer: a sequence that allows any
                ' number of elements from the XML Schema namespace, followed by one required
                ' diffgram element, both processed laxly.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs means the element count is unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 makes the diffgram element mandatory in the serialized form.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' These fixed attributes record the dataset namespace and this table's type name,
                ' which lets the serialized element be tied back to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentMasterSpecialCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's own schema, which is added to xs unless an identical one is
                ' already there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema under the same target namespace may already be in the set, for example
                ' from another table of the same dataset. Only in that case are the serialized
                ' bytes compared.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once, and each candidate in the set is
                        ' compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte-by-byte comparison runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step until the end or the
                                ' first mismatch. For example, with two 500-byte streams that
                                ' differ at the 200th byte, the loop stops with s1.Position at
                                ' 200, not 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present. The method returns without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the early Return above
                        ' is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetAgentAccountCommSumDataTable
            Inherits System.Data.TypedTableBase(Of spGetAgentAccountCommSumRow)
            
            ''' <summary>
            ''' Column fields for this table. The constructors fill them through InitClass or
            ''' InitVars, and the accessors below return them.
            ''' </summary>
            Private columnPayFlag As System.Data.DataColumn
            
            Private columnSelectFlag As System.Data.DataColumn
            
            Private columnCloseDate As System.Data.DataColumn
            
            Private columnqAgentCode As System.Data.DataColumn
            
            Private columnCurrency As System.Data.DataColumn
            
            Private columnAgentName As System.Data.DataColumn
            
            Private columnBFCummEarn As System.Data.DataColumn
            
            Private columnTotalCommEarn As System.Data.DataColumn
            
            Private columnCummCommEarn As System.Data.DataColumn
            
            Private columnBFCummPaid As System.Data.DataColumn
            
            Private columnCommPaid As System.Data.DataColumn
            
            Private columnCummCommPaid As System.Data.DataColumn
            
            Private columnBFCommGST As System.Data.DataColumn
            
            Private columnCommGST As System.Data.DataColumn
            
            Private columnCummCommGST As System.Data.DataColumn
            
            Private columnAmtPayable As System.Data.DataColumn
            
            Private columnTotalMthPaid As System.Data.DataColumn
            
            Private columnTaxRate As System.Data.DataColumn
            
            ''' <summary>
            ''' The three BankAccNo and Ratio fields form numbered pairs (1, 2 and 3), each held as
            ''' its own column.
            ''' </summary>
            Private columnBankAccNo1 As System.Data.DataColumn
            
            Private columnRatio1 As System.Data.DataColumn
            
            Private columnBankAccNo2 As System.Data.DataColumn
            
            Private columnRatio2 As System.Data.DataColumn
            
            Private columnBankAccNo3 As System.Data.DataColumn
            
            Private columnRatio3 As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so the schema belongs to
                ' "spGetAgentAccountCommSum".
                Me.TableName = "spGetAgentAccountCommSum"
                ' BeginInit and EndInit bracket the column setup, so the table finishes
                ' initializing only after InitClass has added everything.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies only table-level settings from another table. Columns are not copied by
                ' this constructor.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' source's DataSet, so the new table otherwise inherits them from its own DataSet.
                ' The source table must belong to a DataSet, because table.DataSet is read without
                ' a check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the schema from serialized data. InitVars then
                ' rebinds the fields by name instead of creating new columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the accessors that follow, this returns the field set during construction, and
            ''' gives Nothing if that field was never bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPayFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SelectFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSelectFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFCummEarnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFCummEarn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalCommEarnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalCommEarn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCommEarnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCummCommEarn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFCummPaidColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFCummPaid
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommPaidColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCommPaid
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCommPaidColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCummCommPaid
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFCommGSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFCommGST
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
